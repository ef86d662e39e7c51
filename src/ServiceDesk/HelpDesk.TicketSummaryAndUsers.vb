' A SOAP client proxy for the help desk web service that turns each service operation (ticket
' summary queries, escalation lookups, and user add, edit, delete, activate and lookup) into
' ordinary method calls. Each operation follows one pattern: a blocking method that calls Invoke
' and casts the first result, an async overload without userState that forwards Nothing to the
' full overload, that full overload which lazily caches a completion delegate and calls
' InvokeAsync, and a private handler that unpacks InvokeCompletedEventArgs and raises the matching
' Completed event. The cached delegates and the event backing fields are the only state shared
' between the async calls and their handlers.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk
    
    Partial Public Class HelpDesk
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadTicketsFromSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadTicketsFromSummary(ByVal OpenOrClosedRequired As Boolean, ByVal IsOpenTicket As Boolean, ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal SupportUserID As Integer) As TicketSummaryProperties()
            ' Invoke maps the array to the method's parameters by position, so the order must
            ' match the signature; for example (True, False, 3, 7, 12) is sent as five wrapped
            ' child elements in that order. The call blocks until the reply arrives, and a SOAP
            ' fault comes back as an exception.
            Dim results() As Object = Me.Invoke("LoadTicketsFromSummary", New Object() {OpenOrClosedRequired, IsOpenTicket, ClientID, RegionID, SupportUserID})
            ' Element 0 holds the operation's return value; a reply of a different type throws
            ' InvalidCastException here, while Nothing passes through as a Nothing array.
            Return CType(results(0),TicketSummaryProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadTicketsFromSummaryAsync(ByVal OpenOrClosedRequired As Boolean, ByVal IsOpenTicket As Boolean, ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal SupportUserID As Integer)
            ' Forwarding Nothing as userState means the completion event cannot tell this call
            ' apart from other pending calls of the same operation.
            Me.LoadTicketsFromSummaryAsync(OpenOrClosedRequired, IsOpenTicket, ClientID, RegionID, SupportUserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadTicketsFromSummaryAsync(ByVal OpenOrClosedRequired As Boolean, ByVal IsOpenTicket As Boolean, ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal SupportUserID As Integer, ByVal userState As Object)
            ' The callback delegate is created on the first async call and cached, so later calls
            ' reuse one instance instead of allocating a new one each time.
            If (Me.LoadTicketsFromSummaryOperationCompleted Is Nothing) Then
                Me.LoadTicketsFromSummaryOperationCompleted = AddressOf Me.OnLoadTicketsFromSummaryOperationCompleted
            End If
            ' InvokeAsync returns at once and later runs the cached callback with the outcome,
            ' through the synchronization context that was current when this call was made.
            Me.InvokeAsync("LoadTicketsFromSummary", New Object() {OpenOrClosedRequired, IsOpenTicket, ClientID, RegionID, SupportUserID}, Me.LoadTicketsFromSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an async LoadTicketsFromSummary request finishes and turns the raw outcome
        ''' into the public completion event.
        ''' </summary>
        Private Sub OnLoadTicketsFromSummaryOperationCompleted(ByVal arg As Object)
            ' LoadTicketsFromSummaryCompletedEvent is the backing field VB creates for the event;
            ' when no handler is attached, the result and any error are dropped without notice.
            If (Not (Me.LoadTicketsFromSummaryCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this
                ' narrowing cast matches what it is passed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array, error, cancel flag and caller's userState are all copied into
                ' the typed args so subscribers can read the returned tickets from one object.
                RaiseEvent LoadTicketsFromSummaryCompleted(Me, New LoadTicketsFromSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadTicketsByFilterFromSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadTicketsByFilterFromSummary(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal TicketID As Integer, ByVal AllTickets As Boolean, ByVal ClosedTickets As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer, ByVal LoginUserID As Integer) As TicketSummaryProperties()
            ' All ten arguments are positional, so swapping two Integers such as ClientID and
            ' LoginUserClientID still compiles but sends each value in the other's element.
            Dim results() As Object = Me.Invoke("LoadTicketsByFilterFromSummary", New Object() {ClientID, RegionID, ServiceID, SupportCategoryID, TicketID, AllTickets, ClosedTickets, LoginUserClientID, LoginUserRegionID, LoginUserID})
            ' On success the reply's first element is the ticket array; a failure raises before
            ' this cast is reached.
            Return CType(results(0),TicketSummaryProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadTicketsByFilterFromSummaryAsync(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal TicketID As Integer, ByVal AllTickets As Boolean, ByVal ClosedTickets As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer, ByVal LoginUserID As Integer)
            ' Same pattern as the other userState-less overloads: Nothing is passed as the
            ' userState.
            Me.LoadTicketsByFilterFromSummaryAsync(ClientID, RegionID, ServiceID, SupportCategoryID, TicketID, AllTickets, ClosedTickets, LoginUserClientID, LoginUserRegionID, LoginUserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadTicketsByFilterFromSummaryAsync(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal TicketID As Integer, ByVal AllTickets As Boolean, ByVal ClosedTickets As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer, ByVal LoginUserID As Integer, ByVal userState As Object)
            ' The delegate for this operation is cached separately from the other operations'
            ' delegates, so each completion goes to its own handler.
            If (Me.LoadTicketsByFilterFromSummaryOperationCompleted Is Nothing) Then
                Me.LoadTicketsByFilterFromSummaryOperationCompleted = AddressOf Me.OnLoadTicketsByFilterFromSummaryOperationCompleted
            End If
            ' The argument array must keep the same ten-item order as the blocking call above, or
            ' the async request will differ from the sync one.
            Me.InvokeAsync("LoadTicketsByFilterFromSummary", New Object() {ClientID, RegionID, ServiceID, SupportCategoryID, TicketID, AllTickets, ClosedTickets, LoginUserClientID, LoginUserRegionID, LoginUserID}, Me.LoadTicketsByFilterFromSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the filtered ticket query; it does nothing beyond repackaging and
        ''' raising.
        ''' </summary>
        Private Sub OnLoadTicketsByFilterFromSummaryOperationCompleted(ByVal arg As Object)
            ' A handler attached after the request was sent still receives the event, because the
            ' check happens at completion time rather than at send time.
            If (Not (Me.LoadTicketsByFilterFromSummaryCompletedEvent) Is Nothing) Then
                ' Cast from the Object that the SendOrPostCallback signature requires.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the Results array, so subscribers must check
                ' them before using the ticket data.
                RaiseEvent LoadTicketsByFilterFromSummaryCompleted(Me, New LoadTicketsByFilterFromSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadTicketsForAutoEscalation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadTicketsForAutoEscalation(ByVal EscalationLevel As Integer, ByVal TimeStart As Integer, ByVal TimeEnd As Integer) As TicketSummaryProperties()
            ' The three Integers are sent as given with no range check; a TimeStart larger than
            ' TimeEnd, such as 60 and 30, reaches the service unchanged.
            Dim results() As Object = Me.Invoke("LoadTicketsForAutoEscalation", New Object() {EscalationLevel, TimeStart, TimeEnd})
            ' Returns the ticket array unchanged; any filtering by level or time happens on the
            ' service side.
            Return CType(results(0),TicketSummaryProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadTicketsForAutoEscalationAsync(ByVal EscalationLevel As Integer, ByVal TimeStart As Integer, ByVal TimeEnd As Integer)
            ' Forwards to the full overload with a Nothing userState.
            Me.LoadTicketsForAutoEscalationAsync(EscalationLevel, TimeStart, TimeEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadTicketsForAutoEscalationAsync(ByVal EscalationLevel As Integer, ByVal TimeStart As Integer, ByVal TimeEnd As Integer, ByVal userState As Object)
            ' Cached on first use, just like the other operations' completion delegates.
            If (Me.LoadTicketsForAutoEscalationOperationCompleted Is Nothing) Then
                Me.LoadTicketsForAutoEscalationOperationCompleted = AddressOf Me.OnLoadTicketsForAutoEscalationOperationCompleted
            End If
            ' Sends the same three values in the same order as the blocking
            ' LoadTicketsForAutoEscalation.
            Me.InvokeAsync("LoadTicketsForAutoEscalation", New Object() {EscalationLevel, TimeStart, TimeEnd}, Me.LoadTicketsForAutoEscalationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the escalation query.
        ''' </summary>
        Private Sub OnLoadTicketsForAutoEscalationOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached to
            ' LoadTicketsForAutoEscalationCompleted.
            If (Not (Me.LoadTicketsForAutoEscalationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in the typed args for this operation, whose result is the
                ' returned ticket array.
                RaiseEvent LoadTicketsForAutoEscalationCompleted(Me, New LoadTicketsForAutoEscalationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddUser(ByVal objUserProperty As UserProperties, ByVal ClientName As String, ByVal RegionName As String) As String
            ' objUserProperty is serialized by XmlSerializer as a nested element alongside the two
            ' name strings, so its public members decide what the service receives.
            Dim results() As Object = Me.Invoke("AddUser", New Object() {objUserProperty, ClientName, RegionName})
            ' The String reply is returned as is; Nothing is possible if the service sends no
            ' value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddUserAsync(ByVal objUserProperty As UserProperties, ByVal ClientName As String, ByVal RegionName As String)
            ' Forwards with a Nothing userState.
            Me.AddUserAsync(objUserProperty, ClientName, RegionName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddUserAsync(ByVal objUserProperty As UserProperties, ByVal ClientName As String, ByVal RegionName As String, ByVal userState As Object)
            ' Lazy creation keeps one callback per proxy instance for AddUser.
            If (Me.AddUserOperationCompleted Is Nothing) Then
                Me.AddUserOperationCompleted = AddressOf Me.OnAddUserOperationCompleted
            End If
            ' Sends the user object and both names in the same order as the blocking AddUser.
            Me.InvokeAsync("AddUser", New Object() {objUserProperty, ClientName, RegionName}, Me.AddUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for AddUser.
        ''' </summary>
        Private Sub OnAddUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The service's String reply reaches subscribers through the typed args' Results.
                RaiseEvent AddUserCompleted(Me, New AddUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditUser(ByVal objUserProperty As UserProperties, ByVal ChangePassword As Boolean) As Boolean
            ' ChangePassword goes as a separate Boolean element next to the user object, leaving
            ' the service to decide whether the password member is applied.
            Dim results() As Object = Me.Invoke("EditUser", New Object() {objUserProperty, ChangePassword})
            ' CType of Nothing to Boolean yields False, so a missing value reads the same as an
            ' explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EditUserAsync(ByVal objUserProperty As UserProperties, ByVal ChangePassword As Boolean)
            ' Forwards with a Nothing userState.
            Me.EditUserAsync(objUserProperty, ChangePassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EditUserAsync(ByVal objUserProperty As UserProperties, ByVal ChangePassword As Boolean, ByVal userState As Object)
            ' Cached completion delegate for EditUser.
            If (Me.EditUserOperationCompleted Is Nothing) Then
                Me.EditUserOperationCompleted = AddressOf Me.OnEditUserOperationCompleted
            End If
            ' The order of the user object and flag matches the blocking EditUser.
            Me.InvokeAsync("EditUser", New Object() {objUserProperty, ChangePassword}, Me.EditUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for EditUser.
        ''' </summary>
        Private Sub OnEditUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the Boolean outcome from the typed args, not from a return
                ' value.
                RaiseEvent EditUserCompleted(Me, New EditUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteUser(ByVal objUserProperty As UserProperties)
            ' The operation returns nothing, so the results array is ignored and success shows
            ' only as the absence of an exception.
            Me.Invoke("DeleteUser", New Object() {objUserProperty})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteUserAsync(ByVal objUserProperty As UserProperties)
            ' Forwards with a Nothing userState.
            Me.DeleteUserAsync(objUserProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteUserAsync(ByVal objUserProperty As UserProperties, ByVal userState As Object)
            If (Me.DeleteUserOperationCompleted Is Nothing) Then
                Me.DeleteUserOperationCompleted = AddressOf Me.OnDeleteUserOperationCompleted
            End If
            ' Sends a one-element array holding just the user object.
            Me.InvokeAsync("DeleteUser", New Object() {objUserProperty}, Me.DeleteUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for DeleteUser.
        ''' </summary>
        Private Sub OnDeleteUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is used because the operation returns no value, so
                ' subscribers get only error, cancel flag and userState.
                RaiseEvent DeleteUserCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateUser(ByVal objUserProperty As UserProperties)
            ' Like DeleteUser, a void call whose only failure signal is a thrown exception; which
            ' state the user moves to is decided by the service from the object sent.
            Me.Invoke("ActivateDeactivateUser", New Object() {objUserProperty})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateDeactivateUserAsync(ByVal objUserProperty As UserProperties)
            ' Forwards with a Nothing userState.
            Me.ActivateDeactivateUserAsync(objUserProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateDeactivateUserAsync(ByVal objUserProperty As UserProperties, ByVal userState As Object)
            ' Cached completion delegate for ActivateDeactivateUser.
            If (Me.ActivateDeactivateUserOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateUserOperationCompleted = AddressOf Me.OnActivateDeactivateUserOperationCompleted
            End If
            ' Sends the user object as the single parameter.
            Me.InvokeAsync("ActivateDeactivateUser", New Object() {objUserProperty}, Me.ActivateDeactivateUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ActivateDeactivateUser.
        ''' </summary>
        Private Sub OnActivateDeactivateUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateDeactivateUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No results are passed on, matching the void blocking method.
                RaiseEvent ActivateDeactivateUserCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadUserName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadUserName(ByVal UserID As String, ByVal OnlyActiveUsers As Boolean) As String
            ' UserID is sent as a String here, while LoadUserNames takes it as an Integer; callers
            ' must pass the type each signature declares.
            Dim results() As Object = Me.Invoke("LoadUserName", New Object() {UserID, OnlyActiveUsers})
            ' Returns the String result or Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadUserNameAsync(ByVal UserID As String, ByVal OnlyActiveUsers As Boolean)
            ' Forwards with a Nothing userState.
            Me.LoadUserNameAsync(UserID, OnlyActiveUsers, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadUserNameAsync(ByVal UserID As String, ByVal OnlyActiveUsers As Boolean, ByVal userState As Object)
            ' Cached completion delegate for LoadUserName.
            If (Me.LoadUserNameOperationCompleted Is Nothing) Then
                Me.LoadUserNameOperationCompleted = AddressOf Me.OnLoadUserNameOperationCompleted
            End If
            ' Sends the ID and active-only flag in signature order.
            Me.InvokeAsync("LoadUserName", New Object() {UserID, OnlyActiveUsers}, Me.LoadUserNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for LoadUserName.
        ''' </summary>
        Private Sub OnLoadUserNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadUserNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args carry the returned String in Results.
                RaiseEvent LoadUserNameCompleted(Me, New LoadUserNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadUserNames", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadUserNames(ByVal UserType As String, ByVal OnlyActiveUsers As Boolean, ByVal ClientID As Integer, ByVal UserID As Integer) As UserProperties()
            ' Four positional values: the type filter String, the active flag, then two Integers
            ' whose order must not be swapped.
            Dim results() As Object = Me.Invoke("LoadUserNames", New Object() {UserType, OnlyActiveUsers, ClientID, UserID})
            ' Returns the array of user objects that XmlSerializer rebuilt from the reply.
            Return CType(results(0),UserProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadUserNamesAsync(ByVal UserType As String, ByVal OnlyActiveUsers As Boolean, ByVal ClientID As Integer, ByVal UserID As Integer)
            ' Forwards with a Nothing userState.
            Me.LoadUserNamesAsync(UserType, OnlyActiveUsers, ClientID, UserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadUserNamesAsync(ByVal UserType As String, ByVal OnlyActiveUsers As Boolean, ByVal ClientID As Integer, ByVal UserID As Integer, ByVal userState As Object)
            ' Cached completion delegate for LoadUserNames.
            If (Me.LoadUserNamesOperationCompleted Is Nothing) Then
                Me.LoadUserNamesOperationCompleted = AddressOf Me.OnLoadUserNamesOperationCompleted
            End If
            ' Sends the same four values as the blocking LoadUserNames.
            Me.InvokeAsync("LoadUserNames", New Object() {UserType, OnlyActiveUsers, ClientID, UserID}, Me.LoadUserNamesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for LoadUserNames.
        ''' </summary>
        Private Sub OnLoadUserNamesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadUserNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the user array for subscribers.
                RaiseEvent LoadUserNamesCompleted(Me, New LoadUserNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadUsers(ByVal IsActive As Boolean, ByVal UserType As String, ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal selectAll As Boolean) As UserProperties()
            ' selectAll is sent as its own Boolean after the other filters; any interaction
            ' between it and them is decided by the service.
            Dim results() As Object = Me.Invoke("LoadUsers", New Object() {IsActive, UserType, ClientID, RegionID, selectAll})
            ' Cast of the first element to a UserProperties array.
            Return CType(results(0),UserProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadUsersAsync(ByVal IsActive As Boolean, ByVal UserType As String, ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal selectAll As Boolean)
            ' Forwards with a Nothing userState.
            Me.LoadUsersAsync(IsActive, UserType, ClientID, RegionID, selectAll, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadUsersAsync(ByVal IsActive As Boolean, ByVal UserType As String, ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal selectAll As Boolean, ByVal userState As Object)
            ' Cached completion delegate for LoadUsers.
            If (Me.LoadUsersOperationCompleted Is Nothing) Then
                Me.LoadUsersOperationCompleted = AddressOf Me.OnLoadUsersOperationCompleted
            End If
            ' Five arguments in the same order as the blocking LoadUsers.
            Me.InvokeAsync("LoadUsers", New Object() {IsActive, UserType, ClientID, RegionID, selectAll}, Me.LoadUsersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for LoadUsers.
        ''' </summary>
        Private Sub OnLoadUsersOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadUsersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises LoadUsersCompleted with the user array in Results.
                RaiseEvent LoadUsersCompleted(Me, New LoadUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadUserTypes_SupportOrEscalate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadUserTypes_SupportOrEscalate(ByVal onlySupportUsers As Boolean, ByVal ToEscalate As Boolean) As UserTypeProperties()
            ' Two Boolean flags sent in order; swapping them would compile and change the query.
            Dim results() As Object = Me.Invoke("LoadUserTypes_SupportOrEscalate", New Object() {onlySupportUsers, ToEscalate})
            ' Returns the user type array from the reply.
            Return CType(results(0),UserTypeProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadUserTypes_SupportOrEscalateAsync(ByVal onlySupportUsers As Boolean, ByVal ToEscalate As Boolean)
            ' Forwards with a Nothing userState.
            Me.LoadUserTypes_SupportOrEscalateAsync(onlySupportUsers, ToEscalate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadUserTypes_SupportOrEscalateAsync(ByVal onlySupportUsers As Boolean, ByVal ToEscalate As Boolean, ByVal userState As Object)
            ' Cached completion delegate for LoadUserTypes_SupportOrEscalate.
            If (Me.LoadUserTypes_SupportOrEscalateOperationCompleted Is Nothing) Then
                Me.LoadUserTypes_SupportOrEscalateOperationCompleted = AddressOf Me.OnLoadUserTypes_SupportOrEscalateOperationCompleted
            End If
            ' Sends both flags in signature order.
            Me.InvokeAsync("LoadUserTypes_SupportOrEscalate", New Object() {onlySupportUsers, ToEscalate}, Me.LoadUserTypes_SupportOrEscalateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the user type query.
        ''' </summary>
        Private Sub OnLoadUserTypes_SupportOrEscalateOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadUserTypes_SupportOrEscalateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args expose the returned user type array.
                RaiseEvent LoadUserTypes_SupportOrEscalateCompleted(Me, New LoadUserTypes_SupportOrEscalateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadUser(ByVal UserName As String, ByVal Password As String) As UserProperties
            ' Both UserName and Password are sent as plain String elements in the request body;
            ' the service decides which user object comes back.
            Dim results() As Object = Me.Invoke("LoadUser", New Object() {UserName, Password})
            ' Returns a single user object, which can be Nothing if the reply carries none.
            Return CType(results(0),UserProperties)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadUserAsync(ByVal UserName As String, ByVal Password As String)
            ' Forwards with a Nothing userState.
            Me.LoadUserAsync(UserName, Password, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadUserAsync(ByVal UserName As String, ByVal Password As String, ByVal userState As Object)
            ' Cached completion delegate for LoadUser.
            If (Me.LoadUserOperationCompleted Is Nothing) Then
                Me.LoadUserOperationCompleted = AddressOf Me.OnLoadUserOperationCompleted
            End If
            ' Sends the name and password in the same order as the blocking LoadUser.
            Me.InvokeAsync("LoadUser", New Object() {UserName, Password}, Me.LoadUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for LoadUser.
        ''' </summary>
        Private Sub OnLoadUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The user object reaches subscribers through Results in the typed args.
                RaiseEvent LoadUserCompleted(Me, New LoadUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadUserNameByTicketID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadUserNameByTicketID(ByVal TicketID As String) As String
            ' TicketID is sent as a String, unlike the Integer TicketID in the filtered ticket
            ' query.
            Dim results() As Object = Me.Invoke("LoadUserNameByTicketID", New Object() {TicketID})
            ' Returns the String reply, or Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadUserNameByTicketIDAsync(ByVal TicketID As String)
            ' Forwards with a Nothing userState.
            Me.LoadUserNameByTicketIDAsync(TicketID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadUserNameByTicketIDAsync(ByVal TicketID As String, ByVal userState As Object)
            ' Cached completion delegate for LoadUserNameByTicketID.
            If (Me.LoadUserNameByTicketIDOperationCompleted Is Nothing) Then
                Me.LoadUserNameByTicketIDOperationCompleted = AddressOf Me.OnLoadUserNameByTicketIDOperationCompleted
            End If
            ' Sends the single ticket ID element.
            Me.InvokeAsync("LoadUserNameByTicketID", New Object() {TicketID}, Me.LoadUserNameByTicketIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for LoadUserNameByTicketID.
        ''' </summary>
        Private Sub OnLoadUserNameByTicketIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadUserNameByTicketIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the returned String in Results.
                RaiseEvent LoadUserNameByTicketIDCompleted(Me, New LoadUserNameByTicketIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsUserUsed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsUserUsed(ByVal UserID As String) As Boolean
            ' Sends the user ID as a String and blocks for the Boolean reply.
            Dim results() As Object = Me.Invoke("IsUserUsed", New Object() {UserID})
            ' As with EditUser, a Nothing result converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsUserUsedAsync(ByVal UserID As String)
            ' Forwards to the two-argument overload with a Nothing userState, following the same
            ' pattern as the other operations.
            Me.IsUserUsedAsync(UserID, Nothing)
        End Sub
        
    End Class
    
End Namespace
