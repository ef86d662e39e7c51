' Stores a ticket record as a set of text properties, and wraps the outcomes of asynchronous
' operations that complete through AsyncCompletedEventArgs. TicketProperties only holds values: it
' parses, validates and links nothing, so every check on its contents happens in the code that
' reads it. Each wrapper gets an Object array, plus the error, cancel flag and user state, through
' a Friend constructor, and returns element 0 through a typed Result property. Reading Result
' first calls RaiseExceptionIfNecessary, so a failed or cancelled operation appears as an
' exception at that read instead of as a value. The wrappers share no state with each other or
' with TicketProperties.
Option Strict On
Option Explicit On


Namespace ServiceDesk
    
    ''' <summary>
    ''' The XmlType attribute puts this type's XML form in the namespace it names, and Serializable
    ''' lets binary serialization copy the private fields directly. Every member is a String with a
    ''' plain getter and setter, so identifiers, names, flags and timestamps all travel as text. Any
    ''' value, including Nothing or an empty string, is accepted unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TicketProperties
        Inherits Object
        
        ''' <summary>
        ''' Each private field backs exactly one public property. XML serialization reads and writes
        ''' through the public properties, so renaming a property changes the XML element name.
        ''' Binary serialization under Serializable works on these fields instead, so renaming a
        ''' field changes only the binary form.
        ''' </summary>
        Private ticketIDField As String
        
        Private ticketCreatedByUserIDField As String
        
        Private ticketCreatedByUsernameField As String
        
        Private clientIDField As String
        
        Private clientNameField As String
        
        Private serviceIDField As String
        
        Private serviceNameField As String
        
        Private supportCategoryIDField As String
        
        Private supportCategoryNameField As String
        
        Private subjectField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' This flag is held as text rather than Boolean. Nothing here limits it to a fixed set of
        ''' values, so readers must interpret whatever string arrives.
        ''' </summary>
        Private ticketPendingField As String
        
        ''' <summary>
        ''' The ID and name fields in each pair are independent, and setting one never updates the
        ''' other. A caller that changes an ID must also set the matching name, or the two can
        ''' disagree.
        ''' </summary>
        Private ticketClosedByUserIDField As String
        
        Private ticketClosedByUserNameField As String
        
        Private ticketClosedField As String
        
        ''' <summary>
        ''' Dates are kept as strings with no format check. Comparing or sorting them as strings
        ''' gives ordinal text order, and that matches date order only when every value uses one
        ''' fixed, zero-padded layout.
        ''' </summary>
        Private createdOnField As String
        
        Private lastViewedByUserIDField As String
        
        Private lastViewedByUserNameField As String
        
        Private lastUpdatedOnField As String
        
        Private lastRespondedByUserIDField As String
        
        Private lastRespondedByUserNameField As String
        
        Private lastEscalatedToUserIDField As String
        
        Private lastEscalatedToUserNameField As String
        
        Private reportedAsIncidentStatusField As String
        
        ''' <summary>
        ''' The getter returns the field and the setter overwrites it with no check. A property that
        ''' XML deserialization never set stays Nothing, not an empty string, so readers should
        ''' allow for both.
        ''' </summary>
        Public Property TicketID() As String
            Get
                Return Me.ticketIDField
            End Get
            Set
                Me.ticketIDField = value
            End Set
        End Property
        
        Public Property TicketCreatedByUserID() As String
            Get
                Return Me.ticketCreatedByUserIDField
            End Get
            Set
                Me.ticketCreatedByUserIDField = value
            End Set
        End Property
        
        Public Property TicketCreatedByUsername() As String
            Get
                Return Me.ticketCreatedByUsernameField
            End Get
            Set
                Me.ticketCreatedByUsernameField = value
            End Set
        End Property
        
        Public Property ClientID() As String
            Get
                Return Me.clientIDField
            End Get
            Set
                Me.clientIDField = value
            End Set
        End Property
        
        Public Property ClientName() As String
            Get
                Return Me.clientNameField
            End Get
            Set
                Me.clientNameField = value
            End Set
        End Property
        
        Public Property ServiceID() As String
            Get
                Return Me.serviceIDField
            End Get
            Set
                Me.serviceIDField = value
            End Set
        End Property
        
        Public Property ServiceName() As String
            Get
                Return Me.serviceNameField
            End Get
            Set
                Me.serviceNameField = value
            End Set
        End Property
        
        Public Property SupportCategoryID() As String
            Get
                Return Me.supportCategoryIDField
            End Get
            Set
                Me.supportCategoryIDField = value
            End Set
        End Property
        
        Public Property SupportCategoryName() As String
            Get
                Return Me.supportCategoryNameField
            End Get
            Set
                Me.supportCategoryNameField = value
            End Set
        End Property
        
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text of any length passes through untouched. No trimming, escaping or length limit is
        ''' applied here.
        ''' </summary>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any string can be assigned, and the property does not map it to True or False. Any test
        ''' against a particular literal lives in the caller.
        ''' </summary>
        Public Property TicketPending() As String
            Get
                Return Me.ticketPendingField
            End Get
            Set
                Me.ticketPendingField = value
            End Set
        End Property
        
        Public Property TicketClosedByUserID() As String
            Get
                Return Me.ticketClosedByUserIDField
            End Get
            Set
                Me.ticketClosedByUserIDField = value
            End Set
        End Property
        
        Public Property TicketClosedByUserName() As String
            Get
                Return Me.ticketClosedByUserNameField
            End Get
            Set
                Me.ticketClosedByUserNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is another flag in string form, stored separately from TicketPending. Nothing here
        ''' keeps the two consistent with each other.
        ''' </summary>
        Public Property TicketClosed() As String
            Get
                Return Me.ticketClosedField
            End Get
            Set
                Me.ticketClosedField = value
            End Set
        End Property
        
        Public Property CreatedOn() As String
            Get
                Return Me.createdOnField
            End Get
            Set
                Me.createdOnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The LastViewed ID and name follow the same rule as the other ID/name pairs: each is set
        ''' on its own, with no lookup that ties a name to an ID.
        ''' </summary>
        Public Property LastViewedByUserID() As String
            Get
                Return Me.lastViewedByUserIDField
            End Get
            Set
                Me.lastViewedByUserIDField = value
            End Set
        End Property
        
        Public Property LastViewedByUserName() As String
            Get
                Return Me.lastViewedByUserNameField
            End Get
            Set
                Me.lastViewedByUserNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this type refreshes this value when other properties change. Setting Subject
        ''' or Message leaves LastUpdatedOn as it was unless the caller also assigns it.
        ''' </summary>
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
        
        Public Property LastRespondedByUserID() As String
            Get
                Return Me.lastRespondedByUserIDField
            End Get
            Set
                Me.lastRespondedByUserIDField = value
            End Set
        End Property
        
        Public Property LastRespondedByUserName() As String
            Get
                Return Me.lastRespondedByUserNameField
            End Get
            Set
                Me.lastRespondedByUserNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other pairs, the escalation target's ID and name are assigned separately.
        ''' Clearing one leaves the other in place.
        ''' </summary>
        Public Property LastEscalatedToUserID() As String
            Get
                Return Me.lastEscalatedToUserIDField
            End Get
            Set
                Me.lastEscalatedToUserIDField = value
            End Set
        End Property
        
        Public Property LastEscalatedToUserName() As String
            Get
                Return Me.lastEscalatedToUserNameField
            End Get
            Set
                Me.lastEscalatedToUserNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This status is stored as text like the other flags, with no enumeration or allowed set
        ''' enforced by the property.
        ''' </summary>
        Public Property ReportedAsIncidentStatus() As String
            Get
                Return Me.reportedAsIncidentStatusField
            End Get
            Set
                Me.reportedAsIncidentStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of one asynchronous operation to its completion handler. The base class
    ''' keeps the error, cancel flag and user state. This class keeps only the raw result array and
    ''' returns its first element as a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EditAllUsersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array reference passed to the constructor is kept as it is, not copied, so later
        ''' writes to that array by its creator show through Result. Only element 0 is ever read,
        ''' and any further elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to code in the same assembly, so handlers in other assemblies
        ''' can receive these objects but cannot build them. The error, cancel flag and user state
        ''' go to the AsyncCompletedEventArgs base, which exposes them as Error, Cancelled and
        ''' UserState. UserState lets a handler tell apart several calls that are in flight at once.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' This check runs before the array is touched. If Error is set, it throws a
                ' TargetInvocationException that wraps Error; otherwise, if Cancelled is true, it
                ' throws InvalidOperationException. A handler that tests Error and Cancelled first
                ' avoids both exceptions.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict, CType from Object to Boolean follows Visual Basic
                ' conversion rules. A boxed Boolean unboxes, Nothing becomes False, and a value
                ' that cannot convert throws InvalidCastException. A Nothing array fails here with
                ' NullReferenceException, and an empty array with IndexOutOfRangeException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members. An exception thrown from
    ''' Result therefore shows up at the handler line that read it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IsTicketLockedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This is built and read the same way as the Boolean result above. Because Nothing in
        ''' element 0 converts to False, a missing value cannot be told apart from a real False
        ''' answer once Result has returned.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read of Result repeats the error and cancel check and the conversion. After
                ' a failure, every read throws again; after a success, copying Result into a local
                ' once avoids redoing the work.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddResponseToTicketCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The cast accepts only a ResponseProperties in element 0. Any other object type throws
        ''' InvalidCastException here, after the error and cancel check has already passed.
        ''' </summary>
        Public ReadOnly Property Result() As ResponseProperties
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ResponseProperties)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadTicketResponsesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The array comes back by reference, not as a copy. A handler that sorts or overwrites its
        ''' elements changes what later reads of Result return.
        ''' </summary>
        Public ReadOnly Property Result() As ResponseProperties()
            Get
                Me.RaiseExceptionIfNecessary
                ' CType passes a Nothing array through as Nothing, so handlers that loop over the
                ' result need a Nothing check first. An empty array and Nothing are different
                ' outcomes.
                Return CType(Me.results(0),ResponseProperties())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddTicketAttachmentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This returns a single AttachmentProperties, while
        ''' LoadTicketAttachmentsCompletedEventArgs returns an array of the same type. The two are
        ''' separate classes, so each completion event needs its own handler signature.
        ''' </summary>
        Public ReadOnly Property Result() As AttachmentProperties
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AttachmentProperties)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddTicketResponseAttachmentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This mirrors the ticket attachment wrapper but uses ResponseAttachmentProperties. The
        ''' two result types are distinct, and a handler for one cannot be attached to the other's
        ''' event.
        ''' </summary>
        Public ReadOnly Property Result() As ResponseAttachmentProperties
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ResponseAttachmentProperties)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadTicketAttachmentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The array shares the reference held in the results field, so it is the same object on
        ''' every read of Result, not a fresh array each time.
        ''' </summary>
        Public ReadOnly Property Result() As AttachmentProperties()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AttachmentProperties())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadTicketResponseAttachmentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This is the array counterpart of AddTicketResponseAttachmentsCompletedEventArgs. Element
        ''' 0 must hold a ResponseAttachmentProperties array, or the cast throws.
        ''' </summary>
        Public ReadOnly Property Result() As ResponseAttachmentProperties()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ResponseAttachmentProperties())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EditServiceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The Boolean is unwrapped as in EditAllUsersCompletedEventArgs. A failed call throws from
        ''' Result instead of yielding False, so False here means the conversion of element 0
        ''' produced False.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IsServiceUsedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This uses the same Boolean rules. A handler that reads Result without first checking
        ''' Cancelled gets InvalidOperationException when the operation was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadServiceNamesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Four wrappers here return ServiceProperties(): this one, LoadServices,
        ''' LoadServiceNamesByClientIDs and LoadServiceNamesByClientID. They are still distinct
        ''' types, so code that handles all four must name each one or work only with the shared
        ''' base class.
        ''' </summary>
        Public ReadOnly Property Result() As ServiceProperties()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ServiceProperties())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadServiceNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This is one of the four wrappers that return a String. The others are
        ''' LoadSupportCategoryName, LoadUserName and LoadUserNameByTicketID.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String uses Visual Basic's conversion. A boxed primitive
                ' such as a number or Boolean comes back as its text instead of throwing, and
                ' Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ServiceCodeAlreadyExistsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' This follows the same Boolean unwrapping. Only element 0 decides the answer, and
                ' Nothing there reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadServicesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ServiceProperties()
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned array is the one stored at construction, so every handler reading
                ' this Result sees the same elements.
                Return CType(Me.results(0),ServiceProperties())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadServiceNamesByClientIDsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ServiceProperties()
            Get
                Me.RaiseExceptionIfNecessary
                ' This has the same shape and result type as
                ' LoadServiceNamesByClientIDCompletedEventArgs. Only the class name separates the
                ' two events.
                Return CType(Me.results(0),ServiceProperties())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadServiceNamesByClientIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ServiceProperties()
            Get
                Me.RaiseExceptionIfNecessary
                ' This uses the same array cast. A Nothing in element 0 yields Nothing rather than
                ' an empty array.
                Return CType(Me.results(0),ServiceProperties())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddSupportCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Error takes priority over Cancelled in the base check. When both are set, the
                ' handler sees the TargetInvocationException, not InvalidOperationException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EditSupportCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' This uses the same Boolean conversion. The TargetInvocationException thrown on
                ' error keeps the original failure in InnerException, which a handler should
                ' inspect for the real cause.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadSupportCategoryNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The String is converted with the same rules as the other String results. Nothing
                ' remains Nothing, so callers displaying it must allow for a missing name.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadSupportCategoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SupportCategoryProperties()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be a SupportCategoryProperties array. An array of another element
                ' type does not convert and throws InvalidCastException.
                Return CType(Me.results(0),SupportCategoryProperties())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IsTicketSupportCategoryUsedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' This follows the Boolean pattern. The user state passed to the constructor is
                ' available through UserState even when Result would throw.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadTicketsFromSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TicketSummaryProperties()
            Get
                Me.RaiseExceptionIfNecessary
                ' This wrapper and LoadTicketsForAutoEscalationCompletedEventArgs both return
                ' TicketSummaryProperties(), yet they remain separate types tied to separate
                ' events.
                Return CType(Me.results(0),TicketSummaryProperties())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadTicketsForAutoEscalationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TicketSummaryProperties()
            Get
                Me.RaiseExceptionIfNecessary
                ' The array is shared, not copied. Removing or replacing items through it affects
                ' every later reader of this Result.
                Return CType(Me.results(0),TicketSummaryProperties())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EditUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' This uses the same Boolean rules. Result has no setter, so a handler cannot
                ' overwrite the outcome for later readers.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadUserNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' This String result converts element 0 with Visual Basic rules. A non-primitive
                ' object that cannot become text throws InvalidCastException after the error check
                ' passes.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadUserNamesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UserProperties()
            Get
                Me.RaiseExceptionIfNecessary
                ' This wrapper and LoadUsersCompletedEventArgs both return UserProperties(), while
                ' LoadUserCompletedEventArgs returns a single UserProperties. Each needs a
                ' matching handler type.
                Return CType(Me.results(0),UserProperties())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadUsersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UserProperties()
            Get
                Me.RaiseExceptionIfNecessary
                ' This uses the same array cast as the other list results. A Nothing element 0
                ' comes back as Nothing, so count or loop only after checking it.
                Return CType(Me.results(0),UserProperties())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadUserTypes_SupportOrEscalateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UserTypeProperties()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must hold a UserTypeProperties array. The base check still runs first,
                ' so a cancelled call throws before the cast is attempted.
                Return CType(Me.results(0),UserTypeProperties())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UserProperties
            Get
                Me.RaiseExceptionIfNecessary
                ' This returns one UserProperties, not an array. If element 0 holds an array,
                ' InvalidCastException is thrown here.
                Return CType(Me.results(0),UserProperties)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadUserNameByTicketIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' This is the last of the String wrappers. Like the others, its value is converted
                ' from element 0 on every read of Result, after the error and cancel check.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
