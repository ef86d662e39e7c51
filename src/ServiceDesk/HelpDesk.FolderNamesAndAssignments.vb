' Client-side proxy for a SOAP help-desk web service, in which each remote operation appears as a
' blocking method, a pair of Async overloads and, for most operations, a private completion
' handler. A blocking method passes the operation name and a positional argument array to the
' inherited Invoke, then casts the first reply element to its declared return type. Each Async
' overload creates one completion delegate per operation the first time it is needed, keeps it in
' a member field and hands it to InvokeAsync together with the caller's state object. When the
' reply arrives, that handler wraps the outcome in event arguments and raises the matching
' Completed event, but only if a listener is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk
    
    Partial Public Class HelpDesk
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute makes the serializer send a document-literal, wrapped SOAP message: the
        ''' action header and the request and response wrapper elements use the namespace given
        ''' here, and parameters become child elements named after this method's parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCallLogFolderName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCallLogFolderName() As String
            ' Invoke looks the method up by this string, so the literal must stay identical to the
            ' method name. New Object(-1) {} has upper bound -1, which means zero elements,
            ' because the operation takes no arguments. The call blocks until the reply is read,
            ' and it throws if the transport fails or the server answers with a SOAP fault.
            Dim results() As Object = Me.Invoke("GetCallLogFolderName", New Object(-1) {})
            ' Invoke puts the return value at index 0 and any out parameters after it; there are
            ' none here. If the reply carries no value, CType of Nothing gives Nothing, so callers
            ' should allow for a null folder name.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This convenience overload passes Nothing as the user state, so a Completed handler
        ''' cannot tell two of these calls apart while both are in flight.
        ''' </summary>
        Public Overloads Sub GetCallLogFolderNameAsync()
            Me.GetCallLogFolderNameAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetCallLogFolderNameAsync(ByVal userState As Object)
            ' The delegate is built only on the first asynchronous call and reused afterwards, so
            ' every call for this operation shares one callback and the field is never reset.
            If (Me.GetCallLogFolderNameOperationCompleted Is Nothing) Then
                Me.GetCallLogFolderNameOperationCompleted = AddressOf Me.OnGetCallLogFolderNameOperationCompleted
            End If
            ' InvokeAsync returns at once. Later the delegate receives an
            ' InvokeCompletedEventArgs, and userState comes back unchanged inside it so the caller
            ' can match the reply to this request.
            Me.InvokeAsync("GetCallLogFolderName", New Object(-1) {}, Me.GetCallLogFolderNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCallLogFolderNameOperationCompleted(ByVal arg As Object)
            ' Testing the event's backing field skips building event arguments when nobody has
            ' subscribed; the reply is then silently dropped.
            If (Not (Me.GetCallLogFolderNameCompletedEvent) Is Nothing) Then
                ' The callback parameter is typed Object, so it is cast back to the
                ' InvokeCompletedEventArgs that InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded rather than thrown, so a failed asynchronous
                ' call shows up only through the event's arguments and never as an exception at
                ' the call site.
                RaiseEvent GetCallLogFolderNameCompleted(Me, New GetCallLogFolderNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This follows the same document-literal wrapped binding as the call-log folder lookup;
        ''' the action name in the attribute and the string passed to Invoke must agree.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCallLogAttachmentsFolderName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCallLogAttachmentsFolderName() As String
            ' There are no arguments, so an empty array is sent and the reply array holds just the
            ' return value.
            Dim results() As Object = Me.Invoke("GetCallLogAttachmentsFolderName", New Object(-1) {})
            ' The cast yields the attachments folder string, or Nothing when the reply has no
            ' value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The user state is Nothing, so concurrent calls are indistinguishable in the Completed
        ''' handler.
        ''' </summary>
        Public Overloads Sub GetCallLogAttachmentsFolderNameAsync()
            Me.GetCallLogAttachmentsFolderNameAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetCallLogAttachmentsFolderNameAsync(ByVal userState As Object)
            ' The attachments-folder callback is created once and then reused, in the same way as
            ' the other operations.
            If (Me.GetCallLogAttachmentsFolderNameOperationCompleted Is Nothing) Then
                Me.GetCallLogAttachmentsFolderNameOperationCompleted = AddressOf Me.OnGetCallLogAttachmentsFolderNameOperationCompleted
            End If
            ' The state object passed here is returned untouched in the completion arguments.
            Me.InvokeAsync("GetCallLogAttachmentsFolderName", New Object(-1) {}, Me.GetCallLogAttachmentsFolderNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCallLogAttachmentsFolderNameOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the handler returns and the result is discarded.
            If (Not (Me.GetCallLogAttachmentsFolderNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are wrapped in this operation's own event-args type, so subscribers get
                ' the string through that type rather than through the raw object array.
                RaiseEvent GetCallLogAttachmentsFolderNameCompleted(Me, New GetCallLogAttachmentsFolderNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the incident folder lookup, using the same wrapped literal binding as the
        ''' call-log lookups.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetIncidentFolderName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIncidentFolderName() As String
            ' An empty argument array is sent, and Invoke blocks and throws on a fault.
            Dim results() As Object = Me.Invoke("GetIncidentFolderName", New Object(-1) {})
            ' Element 0 is the folder name; a missing value comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetIncidentFolderNameAsync()
            Me.GetIncidentFolderNameAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The overload with userState is the one that does the work; the shorter overload just
        ''' forwards Nothing.
        ''' </summary>
        Public Overloads Sub GetIncidentFolderNameAsync(ByVal userState As Object)
            ' Lazy creation keeps a single delegate instance for this operation across calls.
            If (Me.GetIncidentFolderNameOperationCompleted Is Nothing) Then
                Me.GetIncidentFolderNameOperationCompleted = AddressOf Me.OnGetIncidentFolderNameOperationCompleted
            End If
            Me.InvokeAsync("GetIncidentFolderName", New Object(-1) {}, Me.GetIncidentFolderNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetIncidentFolderNameOperationCompleted(ByVal arg As Object)
            ' The listener check comes before the cast, so no work is done when no handler exists.
            If (Not (Me.GetIncidentFolderNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState travel to the subscriber unchanged.
                RaiseEvent GetIncidentFolderNameCompleted(Me, New GetIncidentFolderNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the incident attachments folder lookup with the same binding as the others.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetIncidentAttachmentsFolderName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIncidentAttachmentsFolderName() As String
            ' There are no parameters, and the blocking call raises on a transport error or a SOAP
            ' fault.
            Dim results() As Object = Me.Invoke("GetIncidentAttachmentsFolderName", New Object(-1) {})
            ' A null reply element gives Nothing after the cast.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetIncidentAttachmentsFolderNameAsync()
            Me.GetIncidentAttachmentsFolderNameAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetIncidentAttachmentsFolderNameAsync(ByVal userState As Object)
            ' The callback is created on first use only.
            If (Me.GetIncidentAttachmentsFolderNameOperationCompleted Is Nothing) Then
                Me.GetIncidentAttachmentsFolderNameOperationCompleted = AddressOf Me.OnGetIncidentAttachmentsFolderNameOperationCompleted
            End If
            ' The call starts without waiting; completion runs through the stored delegate.
            Me.InvokeAsync("GetIncidentAttachmentsFolderName", New Object(-1) {}, Me.GetIncidentAttachmentsFolderNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetIncidentAttachmentsFolderNameOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.GetIncidentAttachmentsFolderNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetIncidentAttachmentsFolderNameCompleted(Me, New GetIncidentAttachmentsFolderNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the hotel call-log folder lookup, bound like the other folder operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHotelCallLogFolderName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHotelCallLogFolderName() As String
            ' An empty argument array is sent because the remote operation declares no parameters.
            Dim results() As Object = Me.Invoke("GetHotelCallLogFolderName", New Object(-1) {})
            ' The first element is the folder string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetHotelCallLogFolderNameAsync()
            Me.GetHotelCallLogFolderNameAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetHotelCallLogFolderNameAsync(ByVal userState As Object)
            ' The delegate field is filled once and then shared by later asynchronous calls.
            If (Me.GetHotelCallLogFolderNameOperationCompleted Is Nothing) Then
                Me.GetHotelCallLogFolderNameOperationCompleted = AddressOf Me.OnGetHotelCallLogFolderNameOperationCompleted
            End If
            ' userState flows back through the completion arguments to the subscriber.
            Me.InvokeAsync("GetHotelCallLogFolderName", New Object(-1) {}, Me.GetHotelCallLogFolderNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHotelCallLogFolderNameOperationCompleted(ByVal arg As Object)
            ' Without a listener the reply is ignored.
            If (Not (Me.GetHotelCallLogFolderNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHotelCallLogFolderNameCompleted(Me, New GetHotelCallLogFolderNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the hotel call-log attachments folder lookup, the last of the no-argument folder
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHotelCallLogAttachmentsFolderName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHotelCallLogAttachmentsFolderName() As String
            ' Invoke blocks until the reply arrives, and the action string must match the method
            ' name.
            Dim results() As Object = Me.Invoke("GetHotelCallLogAttachmentsFolderName", New Object(-1) {})
            ' A missing value gives Nothing after the cast.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetHotelCallLogAttachmentsFolderNameAsync()
            Me.GetHotelCallLogAttachmentsFolderNameAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetHotelCallLogAttachmentsFolderNameAsync(ByVal userState As Object)
            ' Lazy, one-time delegate creation, as for every operation here.
            If (Me.GetHotelCallLogAttachmentsFolderNameOperationCompleted Is Nothing) Then
                Me.GetHotelCallLogAttachmentsFolderNameOperationCompleted = AddressOf Me.OnGetHotelCallLogAttachmentsFolderNameOperationCompleted
            End If
            Me.InvokeAsync("GetHotelCallLogAttachmentsFolderName", New Object(-1) {}, Me.GetHotelCallLogAttachmentsFolderNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHotelCallLogAttachmentsFolderNameOperationCompleted(ByVal arg As Object)
            ' A subscriber check guards the argument construction.
            If (Not (Me.GetHotelCallLogAttachmentsFolderNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHotelCallLogAttachmentsFolderNameCompleted(Me, New GetHotelCallLogAttachmentsFolderNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes parameters, and in wrapped style they become child elements named
        ''' UserID and ActiveSupportCategories.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCheckedSupportCategories_SSU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCheckedSupportCategories_SSU(ByVal UserID As String, ByVal ActiveSupportCategories As Boolean) As SupportCategoryProperties()
            ' Arguments go in the declared order {UserID, ActiveSupportCategories}, and Invoke
            ' matches them to parameters by position. For example, a call with "42" and True sends
            ' a two-element array whose slot 0 is the string and slot 1 is the boxed Boolean;
            ' swapping the slots would put each value under the wrong element.
            Dim results() As Object = Me.Invoke("LoadCheckedSupportCategories_SSU", New Object() {UserID, ActiveSupportCategories})
            ' The reply element is deserialized into a SupportCategoryProperties array. If no
            ' value is returned the cast gives Nothing, so check for it before iterating.
            Return CType(results(0),SupportCategoryProperties())
        End Function
        
        Public Overloads Sub LoadCheckedSupportCategories_SSUAsync(ByVal UserID As String, ByVal ActiveSupportCategories As Boolean)
            ' The forward keeps the same argument order and adds Nothing as the state.
            Me.LoadCheckedSupportCategories_SSUAsync(UserID, ActiveSupportCategories, Nothing)
        End Sub
        
        Public Overloads Sub LoadCheckedSupportCategories_SSUAsync(ByVal UserID As String, ByVal ActiveSupportCategories As Boolean, ByVal userState As Object)
            If (Me.LoadCheckedSupportCategories_SSUOperationCompleted Is Nothing) Then
                Me.LoadCheckedSupportCategories_SSUOperationCompleted = AddressOf Me.OnLoadCheckedSupportCategories_SSUOperationCompleted
            End If
            ' The argument array is rebuilt on every call while the delegate field is shared, so
            ' each request carries its own values and state.
            Me.InvokeAsync("LoadCheckedSupportCategories_SSU", New Object() {UserID, ActiveSupportCategories}, Me.LoadCheckedSupportCategories_SSUOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCheckedSupportCategories_SSUOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCheckedSupportCategories_SSUCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is passed whole to the typed event args, which expose the
                ' category array to the handler.
                RaiseEvent LoadCheckedSupportCategories_SSUCompleted(Me, New LoadCheckedSupportCategories_SSUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same shape as the support-category load but returns ServiceProperties for a
        ''' user.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCheckedServices_SSU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCheckedServices_SSU(ByVal UserID As String, ByVal ActiveServices As Boolean) As ServiceProperties()
            ' The positional order UserID then ActiveServices must match the method signature.
            Dim results() As Object = Me.Invoke("LoadCheckedServices_SSU", New Object() {UserID, ActiveServices})
            ' The cast assumes element 0 deserialized as a ServiceProperties array; Nothing passes
            ' through unchanged.
            Return CType(results(0),ServiceProperties())
        End Function
        
        Public Overloads Sub LoadCheckedServices_SSUAsync(ByVal UserID As String, ByVal ActiveServices As Boolean)
            Me.LoadCheckedServices_SSUAsync(UserID, ActiveServices, Nothing)
        End Sub
        
        Public Overloads Sub LoadCheckedServices_SSUAsync(ByVal UserID As String, ByVal ActiveServices As Boolean, ByVal userState As Object)
            ' The callback is created only once for this operation.
            If (Me.LoadCheckedServices_SSUOperationCompleted Is Nothing) Then
                Me.LoadCheckedServices_SSUOperationCompleted = AddressOf Me.OnLoadCheckedServices_SSUOperationCompleted
            End If
            ' Values are boxed into the Object array, so the Boolean travels as an Object.
            Me.InvokeAsync("LoadCheckedServices_SSU", New Object() {UserID, ActiveServices}, Me.LoadCheckedServices_SSUOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCheckedServices_SSUOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCheckedServices_SSUCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are wrapped in this operation's own args type before the event is
                ' raised.
                RaiseEvent LoadCheckedServices_SSUCompleted(Me, New LoadCheckedServices_SSUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a one-way style operation with no return value, and the wrapped binding still
        ''' sends both parameters as child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssignServicesToSupportUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssignServicesToSupportUsers(ByVal UserID As String, ByVal objArrSSU() As ServicesToSupportUsersProperties)
            ' The result array from Invoke is discarded; success is shown only by returning
            ' without an exception.
            Me.Invoke("AssignServicesToSupportUsers", New Object() {UserID, objArrSSU})
        End Sub
        
        Public Overloads Sub AssignServicesToSupportUsersAsync(ByVal UserID As String, ByVal objArrSSU() As ServicesToSupportUsersProperties)
            ' The overload forwards with Nothing as the user state.
            Me.AssignServicesToSupportUsersAsync(UserID, objArrSSU, Nothing)
        End Sub
        
        Public Overloads Sub AssignServicesToSupportUsersAsync(ByVal UserID As String, ByVal objArrSSU() As ServicesToSupportUsersProperties, ByVal userState As Object)
            If (Me.AssignServicesToSupportUsersOperationCompleted Is Nothing) Then
                ' The delegate is created on first use.
                Me.AssignServicesToSupportUsersOperationCompleted = AddressOf Me.OnAssignServicesToSupportUsersOperationCompleted
            End If
            ' UserID and the array are passed in declared order.
            Me.InvokeAsync("AssignServicesToSupportUsers", New Object() {UserID, objArrSSU}, Me.AssignServicesToSupportUsersOperationCompleted, userState)
        End Sub
        
        Private Sub OnAssignServicesToSupportUsersOperationCompleted(ByVal arg As Object)
            ' The handler is skipped when no one listens.
            If (Not (Me.AssignServicesToSupportUsersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A void operation has no Results, so the plain AsyncCompletedEventArgs is raised
                ' with only the error, the cancel flag and the state.
                RaiseEvent AssignServicesToSupportUsersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation is keyed by ClientID and carries an array of service-to-client entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssignServicesToClients", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssignServicesToClients(ByVal ClientID As String, ByVal objArrSC() As ServicesToClientsProperties)
            ' ClientID goes in slot 0 and the array in slot 1, matching the signature order.
            Me.Invoke("AssignServicesToClients", New Object() {ClientID, objArrSC})
        End Sub
        
        Public Overloads Sub AssignServicesToClientsAsync(ByVal ClientID As String, ByVal objArrSC() As ServicesToClientsProperties)
            Me.AssignServicesToClientsAsync(ClientID, objArrSC, Nothing)
        End Sub
        
        Public Overloads Sub AssignServicesToClientsAsync(ByVal ClientID As String, ByVal objArrSC() As ServicesToClientsProperties, ByVal userState As Object)
            If (Me.AssignServicesToClientsOperationCompleted Is Nothing) Then
                ' The delegate is built lazily, like every other operation.
                Me.AssignServicesToClientsOperationCompleted = AddressOf Me.OnAssignServicesToClientsOperationCompleted
            End If
            ' The call returns before the server replies, and errors are reported through the
            ' Completed event.
            Me.InvokeAsync("AssignServicesToClients", New Object() {ClientID, objArrSC}, Me.AssignServicesToClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnAssignServicesToClientsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AssignServicesToClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result payload, only error, cancellation and state.
                RaiseEvent AssignServicesToClientsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike AssignServicesToClients, no separate client id is sent, and the request body
        ''' holds only the array; the two are distinct server actions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssignServicesToClient", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssignServicesToClient(ByVal objArrSC() As ServicesToClientsProperties)
            ' The typed array is wrapped as the single element of a new Object array, not passed
            ' as the argument array itself, so Invoke sees one parameter.
            Me.Invoke("AssignServicesToClient", New Object() {objArrSC})
        End Sub
        
        Public Overloads Sub AssignServicesToClientAsync(ByVal objArrSC() As ServicesToClientsProperties)
            Me.AssignServicesToClientAsync(objArrSC, Nothing)
        End Sub
        
        ''' <summary>
        ''' The state-taking overload does the work, and the one-argument overload passes Nothing.
        ''' </summary>
        Public Overloads Sub AssignServicesToClientAsync(ByVal objArrSC() As ServicesToClientsProperties, ByVal userState As Object)
            ' The callback is stored for reuse after the first call.
            If (Me.AssignServicesToClientOperationCompleted Is Nothing) Then
                Me.AssignServicesToClientOperationCompleted = AddressOf Me.OnAssignServicesToClientOperationCompleted
            End If
            ' The same single-element wrapping applies on the asynchronous path.
            Me.InvokeAsync("AssignServicesToClient", New Object() {objArrSC}, Me.AssignServicesToClientOperationCompleted, userState)
        End Sub
        
        Private Sub OnAssignServicesToClientOperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler exists.
            If (Not (Me.AssignServicesToClientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AssignServicesToClientCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This mirrors LoadCheckedServices_SSU but is keyed by ClientID, with the same
        ''' ServiceProperties array result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCheckedServices_SC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCheckedServices_SC(ByVal ClientID As String, ByVal ActiveServices As Boolean) As ServiceProperties()
            ' The argument order ClientID then ActiveServices must follow the signature.
            Dim results() As Object = Me.Invoke("LoadCheckedServices_SC", New Object() {ClientID, ActiveServices})
            ' Element 0 is cast to a ServiceProperties array, and Nothing is possible.
            Return CType(results(0),ServiceProperties())
        End Function
        
        Public Overloads Sub LoadCheckedServices_SCAsync(ByVal ClientID As String, ByVal ActiveServices As Boolean)
            Me.LoadCheckedServices_SCAsync(ClientID, ActiveServices, Nothing)
        End Sub
        
        Public Overloads Sub LoadCheckedServices_SCAsync(ByVal ClientID As String, ByVal ActiveServices As Boolean, ByVal userState As Object)
            ' The delegate is created once.
            If (Me.LoadCheckedServices_SCOperationCompleted Is Nothing) Then
                Me.LoadCheckedServices_SCOperationCompleted = AddressOf Me.OnLoadCheckedServices_SCOperationCompleted
            End If
            ' The state object is carried through to the Completed handler.
            Me.InvokeAsync("LoadCheckedServices_SC", New Object() {ClientID, ActiveServices}, Me.LoadCheckedServices_SCOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCheckedServices_SCOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCheckedServices_SCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are wrapped in the typed args for this operation.
                RaiseEvent LoadCheckedServices_SCCompleted(Me, New LoadCheckedServices_SCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The load is keyed by RegionID and returns ClientProperties entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCheckedClients_CR", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCheckedClients_CR(ByVal RegionID As String, ByVal ActiveClients As Boolean) As ClientProperties()
            ' RegionID goes in slot 0 and ActiveClients in slot 1, in declared order.
            Dim results() As Object = Me.Invoke("LoadCheckedClients_CR", New Object() {RegionID, ActiveClients})
            ' A missing reply value gives Nothing after the cast to a ClientProperties array.
            Return CType(results(0),ClientProperties())
        End Function
        
        Public Overloads Sub LoadCheckedClients_CRAsync(ByVal RegionID As String, ByVal ActiveClients As Boolean)
            Me.LoadCheckedClients_CRAsync(RegionID, ActiveClients, Nothing)
        End Sub
        
        Public Overloads Sub LoadCheckedClients_CRAsync(ByVal RegionID As String, ByVal ActiveClients As Boolean, ByVal userState As Object)
            ' The callback is created only on the first asynchronous call.
            If (Me.LoadCheckedClients_CROperationCompleted Is Nothing) Then
                Me.LoadCheckedClients_CROperationCompleted = AddressOf Me.OnLoadCheckedClients_CROperationCompleted
            End If
            ' The call runs asynchronously with the caller's state attached.
            Me.InvokeAsync("LoadCheckedClients_CR", New Object() {RegionID, ActiveClients}, Me.LoadCheckedClients_CROperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCheckedClients_CROperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCheckedClients_CRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args hand the client array to subscribers.
                RaiseEvent LoadCheckedClients_CRCompleted(Me, New LoadCheckedClients_CRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This void operation takes a RegionID and an array of client-to-region entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssignClientsToRegions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssignClientsToRegions(ByVal RegionID As String, ByVal objArrCR() As ClientsToRegionsProperties)
            ' The return array is ignored, and a fault surfaces as an exception from Invoke.
            Me.Invoke("AssignClientsToRegions", New Object() {RegionID, objArrCR})
        End Sub
        
        Public Overloads Sub AssignClientsToRegionsAsync(ByVal RegionID As String, ByVal objArrCR() As ClientsToRegionsProperties)
            Me.AssignClientsToRegionsAsync(RegionID, objArrCR, Nothing)
        End Sub
        
        Public Overloads Sub AssignClientsToRegionsAsync(ByVal RegionID As String, ByVal objArrCR() As ClientsToRegionsProperties, ByVal userState As Object)
            ' The delegate is initialized lazily.
            If (Me.AssignClientsToRegionsOperationCompleted Is Nothing) Then
                Me.AssignClientsToRegionsOperationCompleted = AddressOf Me.OnAssignClientsToRegionsOperationCompleted
            End If
            ' The argument order RegionID then the array matches the signature.
            Me.InvokeAsync("AssignClientsToRegions", New Object() {RegionID, objArrCR}, Me.AssignClientsToRegionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnAssignClientsToRegionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AssignClientsToRegionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Without a return value only AsyncCompletedEventArgs is raised.
                RaiseEvent AssignClientsToRegionsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This single-parameter variant sends only the array, with no separate region id, and its
        ''' server action differs from AssignClientsToRegions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssignClientsToRegion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssignClientsToRegion(ByVal objArrCR() As ClientsToRegionsProperties)
            ' The array is boxed as the sole element of the argument array so that Invoke counts
            ' one parameter.
            Me.Invoke("AssignClientsToRegion", New Object() {objArrCR})
        End Sub
        
        Public Overloads Sub AssignClientsToRegionAsync(ByVal objArrCR() As ClientsToRegionsProperties)
            ' The user state is Nothing for this overload.
            Me.AssignClientsToRegionAsync(objArrCR, Nothing)
        End Sub
        
        Public Overloads Sub AssignClientsToRegionAsync(ByVal objArrCR() As ClientsToRegionsProperties, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and kept for later
            ' ones.
            If (Me.AssignClientsToRegionOperationCompleted Is Nothing) Then
                Me.AssignClientsToRegionOperationCompleted = AddressOf Me.OnAssignClientsToRegionOperationCompleted
            End If
            ' The single-element wrapping is the same as in the blocking version, and completion
            ' goes through the stored delegate.
            Me.InvokeAsync("AssignClientsToRegion", New Object() {objArrCR}, Me.AssignClientsToRegionOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
