' Client-side SOAP proxy operations for browser records, call logs and client, region and service
' lookups, each calling a remote document/literal web method over HTTP. Each operation has a
' blocking member that passes its arguments to Invoke and, for functions, casts the first element
' of the returned array. Each also has a pair of Async overloads that start the same call through
' InvokeAsync, with a completion delegate stored in a per-operation field on first use and reused
' afterwards. The matching On...OperationCompleted handler turns the InvokeCompletedEventArgs into
' the public Completed event, raising it only when a handler is attached. Results, errors,
' cancellation and the caller's userState all reach the subscriber through that event's arguments.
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
        ''' Completion handler for the AssignClientsToRegion async call. The operation returns no
        ''' value, so only the error, cancellation flag and user state are passed on, in a plain
        ''' AsyncCompletedEventArgs rather than a result-bearing subclass.
        ''' </summary>
        Private Sub OnAssignClientsToRegionOperationCompleted(ByVal arg As Object)
            ' AssignClientsToRegionCompletedEvent is the hidden field Visual Basic creates behind
            ' the event. Testing it for Nothing skips building event arguments when nobody has
            ' subscribed, so an unobserved call finishes silently, including any error it carried.
            If (Not (Me.AssignClientsToRegionCompletedEvent) Is Nothing) Then
                ' The infrastructure hands over the completion data as Object. The cast assumes it
                ' is an InvokeCompletedEventArgs, which holds the decoded Results array together
                ' with Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AssignClientsToRegionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute binds this method to its SOAP action with literal use and wrapped
        ''' parameters. The request body is therefore one element named after the operation, with a
        ''' ClientID child named after the parameter, so renaming the parameter changes what goes on
        ''' the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadAssignedServiceIDsFromSC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadAssignedServiceIDsFromSC(ByVal ClientID As String) As ServicesToClientsProperties()
            ' Invoke looks up this method's metadata by the name string, serializes the argument
            ' array in parameter order and blocks until the response arrives. A SOAP fault
            ' surfaces here as an exception instead of a return value.
            Dim results() As Object = Me.Invoke("LoadAssignedServiceIDsFromSC", New Object() {ClientID})
            ' A function's decoded return value sits at index 0 of the results array. CType only
            ' checks the runtime type, because the serializer has already built the
            ' ServicesToClientsProperties array.
            Return CType(results(0),ServicesToClientsProperties())
        End Function
        
        ''' <summary>
        ''' This overload starts the call with no user state. With Nothing as the token, a
        ''' completed-event handler cannot tell overlapping calls of this operation apart.
        ''' </summary>
        Public Overloads Sub LoadAssignedServiceIDsFromSCAsync(ByVal ClientID As String)
            Me.LoadAssignedServiceIDsFromSCAsync(ClientID, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the completed event's UserState, so a caller that
        ''' issues several of these calls at once can match each result to its request. CancelAsync
        ''' also takes this value as its key.
        ''' </summary>
        Public Overloads Sub LoadAssignedServiceIDsFromSCAsync(ByVal ClientID As String, ByVal userState As Object)
            ' The callback delegate is created on first use and cached in this field, so later
            ' calls reuse the same instance instead of allocating one per request.
            If (Me.LoadAssignedServiceIDsFromSCOperationCompleted Is Nothing) Then
                Me.LoadAssignedServiceIDsFromSCOperationCompleted = AddressOf Me.OnLoadAssignedServiceIDsFromSCOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response is decoded, the stored callback is
            ' posted through the synchronization context captured at this call, so a call started
            ' on a UI thread raises its completed event on that thread.
            Me.InvokeAsync("LoadAssignedServiceIDsFromSC", New Object() {ClientID}, Me.LoadAssignedServiceIDsFromSCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the raw completion in LoadAssignedServiceIDsFromSCCompletedEventArgs, which keeps
        ''' the Results array so subscribers can read the deserialized ServicesToClientsProperties
        ''' array.
        ''' </summary>
        Private Sub OnLoadAssignedServiceIDsFromSCOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadAssignedServiceIDsFromSCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadAssignedServiceIDsFromSCCompleted(Me, New LoadAssignedServiceIDsFromSCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same wrapped literal binding as the other operations. The request carries a
        ''' single UserID element, and the response carries a ServicesToSupportUsersProperties
        ''' array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadAssignedServiceSupportCategoryIDsFromSSU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadAssignedServiceSupportCategoryIDsFromSSU(ByVal UserID As String) As ServicesToSupportUsersProperties()
            ' The one-element argument array must line up with the method's parameter list,
            ' because Invoke maps values to parameters by position.
            Dim results() As Object = Me.Invoke("LoadAssignedServiceSupportCategoryIDsFromSSU", New Object() {UserID})
            Return CType(results(0),ServicesToSupportUsersProperties())
        End Function
        
        ''' <summary>
        ''' Forwards to the two-argument overload with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub LoadAssignedServiceSupportCategoryIDsFromSSUAsync(ByVal UserID As String)
            Me.LoadAssignedServiceSupportCategoryIDsFromSSUAsync(UserID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts LoadAssignedServiceSupportCategoryIDsFromSSU without blocking. The result arrives
        ''' only through LoadAssignedServiceSupportCategoryIDsFromSSUCompleted, so a handler must be
        ''' attached by the time the call completes or the result is dropped.
        ''' </summary>
        Public Overloads Sub LoadAssignedServiceSupportCategoryIDsFromSSUAsync(ByVal UserID As String, ByVal userState As Object)
            ' The field stays Nothing until the first asynchronous call of this operation and is
            ' reused after that.
            If (Me.LoadAssignedServiceSupportCategoryIDsFromSSUOperationCompleted Is Nothing) Then
                Me.LoadAssignedServiceSupportCategoryIDsFromSSUOperationCompleted = AddressOf Me.OnLoadAssignedServiceSupportCategoryIDsFromSSUOperationCompleted
            End If
            Me.InvokeAsync("LoadAssignedServiceSupportCategoryIDsFromSSU", New Object() {UserID}, Me.LoadAssignedServiceSupportCategoryIDsFromSSUOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadAssignedServiceSupportCategoryIDsFromSSUOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the decoded result is discarded and no error is reported
            ' anywhere.
            If (Not (Me.LoadAssignedServiceSupportCategoryIDsFromSSUCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadAssignedServiceSupportCategoryIDsFromSSUCompleted(Me, New LoadAssignedServiceSupportCategoryIDsFromSSUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LoadRegionIDs returns plain strings rather than property objects, so the response
        ''' element is read as an array of string items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadRegionIDs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadRegionIDs(ByVal ClientID As String) As String()
            Dim results() As Object = Me.Invoke("LoadRegionIDs", New Object() {ClientID})
            ' results(0) is the only slot used because the operation has a single return value and
            ' no ByRef parameters. The cast requires the serializer to have produced exactly a
            ' String array.
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub LoadRegionIDsAsync(ByVal ClientID As String)
            ' Forwards with Nothing as the user state, so the completed event's UserState will be
            ' Nothing.
            Me.LoadRegionIDsAsync(ClientID, Nothing)
        End Sub
        
        Public Overloads Sub LoadRegionIDsAsync(ByVal ClientID As String, ByVal userState As Object)
            ' Each operation owns its own cached delegate field, so the LoadRegionIDs callback is
            ' never shared with another operation's handler.
            If (Me.LoadRegionIDsOperationCompleted Is Nothing) Then
                Me.LoadRegionIDsOperationCompleted = AddressOf Me.OnLoadRegionIDsOperationCompleted
            End If
            Me.InvokeAsync("LoadRegionIDs", New Object() {ClientID}, Me.LoadRegionIDsOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadRegionIDsOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadRegionIDsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' LoadRegionIDsCompletedEventArgs receives the whole Results array, so subscribers
                ' reach the String array through it rather than through a direct return value.
                RaiseEvent LoadRegionIDsCompleted(Me, New LoadRegionIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LoadCheckedClients_SC sends three values in the order ServiceID,
        ''' ClientActiveStatusRequired, ActiveClients, with both flags serialized as XML booleans,
        ''' and returns a ClientProperties array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCheckedClients_SC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCheckedClients_SC(ByVal ServiceID As String, ByVal ClientActiveStatusRequired As Boolean, ByVal ActiveClients As Boolean) As ClientProperties()
            ' Reordering this array would send each value under another parameter's element. For
            ' example, swapping the two Booleans would turn a True, False request into False, True
            ' at the service.
            Dim results() As Object = Me.Invoke("LoadCheckedClients_SC", New Object() {ServiceID, ClientActiveStatusRequired, ActiveClients})
            Return CType(results(0),ClientProperties())
        End Function
        
        Public Overloads Sub LoadCheckedClients_SCAsync(ByVal ServiceID As String, ByVal ClientActiveStatusRequired As Boolean, ByVal ActiveClients As Boolean)
            Me.LoadCheckedClients_SCAsync(ServiceID, ClientActiveStatusRequired, ActiveClients, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same three arguments as the blocking form plus userState, and keeps them in
        ''' the same order when building the argument array.
        ''' </summary>
        Public Overloads Sub LoadCheckedClients_SCAsync(ByVal ServiceID As String, ByVal ClientActiveStatusRequired As Boolean, ByVal ActiveClients As Boolean, ByVal userState As Object)
            If (Me.LoadCheckedClients_SCOperationCompleted Is Nothing) Then
                Me.LoadCheckedClients_SCOperationCompleted = AddressOf Me.OnLoadCheckedClients_SCOperationCompleted
            End If
            Me.InvokeAsync("LoadCheckedClients_SC", New Object() {ServiceID, ClientActiveStatusRequired, ActiveClients}, Me.LoadCheckedClients_SCOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCheckedClients_SCOperationCompleted(ByVal arg As Object)
            ' As with the other handlers, the event is built only when at least one handler is
            ' attached.
            If (Not (Me.LoadCheckedClients_SCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadCheckedClients_SCCompleted(Me, New LoadCheckedClients_SCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddBrowser sends a whole BrowserProperties object, serialized from its public fields and
        ''' properties into one child element, and returns the service's Boolean reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddBrowser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddBrowser(ByVal objBrowserProperty As BrowserProperties) As Boolean
            Dim results() As Object = Me.Invoke("AddBrowser", New Object() {objBrowserProperty})
            ' CType to Boolean unboxes the decoded value. What True or False means is decided by
            ' the service.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AddBrowserAsync(ByVal objBrowserProperty As BrowserProperties)
            Me.AddBrowserAsync(objBrowserProperty, Nothing)
        End Sub
        
        ''' <summary>
        ''' The browser object is placed in the argument array by reference and serialized only when
        ''' the request is written. Changing it right after this call could therefore affect what is
        ''' sent.
        ''' </summary>
        Public Overloads Sub AddBrowserAsync(ByVal objBrowserProperty As BrowserProperties, ByVal userState As Object)
            If (Me.AddBrowserOperationCompleted Is Nothing) Then
                Me.AddBrowserOperationCompleted = AddressOf Me.OnAddBrowserOperationCompleted
            End If
            Me.InvokeAsync("AddBrowser", New Object() {objBrowserProperty}, Me.AddBrowserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' AddBrowserCompletedEventArgs carries the Boolean inside Results, and its other members
        ''' mirror the generic completion arguments.
        ''' </summary>
        Private Sub OnAddBrowserOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddBrowserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddBrowserCompleted(Me, New AddBrowserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EditBrowser takes the same request shape as AddBrowser, so one BrowserProperties
        ''' instance can be sent to either; only the operation name and SOAP action differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditBrowser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditBrowser(ByVal objBrowserProperty As BrowserProperties) As Boolean
            ' The single-element array maps to objBrowserProperty, and the Boolean reply is read
            ' back from index 0.
            Dim results() As Object = Me.Invoke("EditBrowser", New Object() {objBrowserProperty})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub EditBrowserAsync(ByVal objBrowserProperty As BrowserProperties)
            Me.EditBrowserAsync(objBrowserProperty, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached EditBrowserOperationCompleted delegate routes completion to
        ''' OnEditBrowserOperationCompleted below.
        ''' </summary>
        Public Overloads Sub EditBrowserAsync(ByVal objBrowserProperty As BrowserProperties, ByVal userState As Object)
            If (Me.EditBrowserOperationCompleted Is Nothing) Then
                Me.EditBrowserOperationCompleted = AddressOf Me.OnEditBrowserOperationCompleted
            End If
            Me.InvokeAsync("EditBrowser", New Object() {objBrowserProperty}, Me.EditBrowserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises EditBrowserCompleted with the decoded Boolean in Results, and only when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnEditBrowserOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditBrowserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EditBrowserCompleted(Me, New EditBrowserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DeleteBrowser is a Sub, so the service replies with an empty response and nothing is
        ''' read back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteBrowser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteBrowser(ByVal BrowserID As String)
            ' The returned array is discarded. Success is signalled only by Invoke returning
            ' without an exception.
            Me.Invoke("DeleteBrowser", New Object() {BrowserID})
        End Sub
        
        Public Overloads Sub DeleteBrowserAsync(ByVal BrowserID As String)
            Me.DeleteBrowserAsync(BrowserID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the delete without blocking. Any fault reaches the caller only through the Error
        ''' property of DeleteBrowserCompleted.
        ''' </summary>
        Public Overloads Sub DeleteBrowserAsync(ByVal BrowserID As String, ByVal userState As Object)
            If (Me.DeleteBrowserOperationCompleted Is Nothing) Then
                Me.DeleteBrowserOperationCompleted = AddressOf Me.OnDeleteBrowserOperationCompleted
            End If
            Me.InvokeAsync("DeleteBrowser", New Object() {BrowserID}, Me.DeleteBrowserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Because DeleteBrowser has no return value, the plain AsyncCompletedEventArgs is used,
        ''' and subscribers see only Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnDeleteBrowserOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteBrowserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteBrowserCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ActiveValue travels as a string, not a Boolean, so the caller must pass whatever text
        ''' the service accepts; the proxy does no conversion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateBrowser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateBrowser(ByVal BrowserID As String, ByVal ActiveValue As String)
            ' The two strings are sent in the order BrowserID, ActiveValue, and nothing is
            ' returned.
            Me.Invoke("ActivateDeactivateBrowser", New Object() {BrowserID, ActiveValue})
        End Sub
        
        Public Overloads Sub ActivateDeactivateBrowserAsync(ByVal BrowserID As String, ByVal ActiveValue As String)
            Me.ActivateDeactivateBrowserAsync(BrowserID, ActiveValue, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like the other void operations, completion reports only error, cancellation and
        ''' userState.
        ''' </summary>
        Public Overloads Sub ActivateDeactivateBrowserAsync(ByVal BrowserID As String, ByVal ActiveValue As String, ByVal userState As Object)
            If (Me.ActivateDeactivateBrowserOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateBrowserOperationCompleted = AddressOf Me.OnActivateDeactivateBrowserOperationCompleted
            End If
            Me.InvokeAsync("ActivateDeactivateBrowser", New Object() {BrowserID, ActiveValue}, Me.ActivateDeactivateBrowserOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivateDeactivateBrowserOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateDeactivateBrowserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses the plain AsyncCompletedEventArgs because the operation carries no result.
                RaiseEvent ActivateDeactivateBrowserCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LoadBrowsers takes two Booleans, ActiveStatusRequired then IsActive, and returns a
        ''' BrowserProperties array. The proxy passes both through unchanged and does no filtering
        ''' of its own.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadBrowsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadBrowsers(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean) As BrowserProperties()
            ' The Booleans are boxed into the Object array in declaration order, so their position
            ' decides which element each one is sent under.
            Dim results() As Object = Me.Invoke("LoadBrowsers", New Object() {ActiveStatusRequired, IsActive})
            Return CType(results(0),BrowserProperties())
        End Function
        
        Public Overloads Sub LoadBrowsersAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean)
            Me.LoadBrowsersAsync(ActiveStatusRequired, IsActive, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes both flags and userState through to InvokeAsync in the same order as the blocking
        ''' call.
        ''' </summary>
        Public Overloads Sub LoadBrowsersAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean, ByVal userState As Object)
            If (Me.LoadBrowsersOperationCompleted Is Nothing) Then
                Me.LoadBrowsersOperationCompleted = AddressOf Me.OnLoadBrowsersOperationCompleted
            End If
            Me.InvokeAsync("LoadBrowsers", New Object() {ActiveStatusRequired, IsActive}, Me.LoadBrowsersOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadBrowsersOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadBrowsersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The BrowserProperties array reaches subscribers inside
                ' LoadBrowsersCompletedEventArgs, built from invokeArgs.Results.
                RaiseEvent LoadBrowsersCompleted(Me, New LoadBrowsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' IsBrowserUsed asks the service about one BrowserID and returns its Boolean answer. The
        ''' proxy neither caches the answer nor checks anything locally, so each call is a round
        ''' trip.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsBrowserUsed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsBrowserUsed(ByVal BrowserID As String) As Boolean
            Dim results() As Object = Me.Invoke("IsBrowserUsed", New Object() {BrowserID})
            ' Unboxes the service's answer from the first result slot.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsBrowserUsedAsync(ByVal BrowserID As String)
            Me.IsBrowserUsedAsync(BrowserID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is checked and filled before InvokeAsync, so the callback is never
        ''' Nothing when the call starts.
        ''' </summary>
        Public Overloads Sub IsBrowserUsedAsync(ByVal BrowserID As String, ByVal userState As Object)
            If (Me.IsBrowserUsedOperationCompleted Is Nothing) Then
                Me.IsBrowserUsedOperationCompleted = AddressOf Me.OnIsBrowserUsedOperationCompleted
            End If
            Me.InvokeAsync("IsBrowserUsed", New Object() {BrowserID}, Me.IsBrowserUsedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsBrowserUsedOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsBrowserUsedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' IsBrowserUsedCompletedEventArgs carries the Boolean answer in Results for the
                ' subscriber.
                RaiseEvent IsBrowserUsedCompleted(Me, New IsBrowserUsedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LoadBrowserName returns a single String for the given BrowserID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadBrowserName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadBrowserName(ByVal BrowserID As String) As String
            Dim results() As Object = Me.Invoke("LoadBrowserName", New Object() {BrowserID})
            ' If the decoded value is Nothing, CType passes it through as Nothing instead of
            ' failing, so callers should be ready for a missing name.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LoadBrowserNameAsync(ByVal BrowserID As String)
            Me.LoadBrowserNameAsync(BrowserID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the name lookup asynchronously; the string arrives through
        ''' LoadBrowserNameCompleted.
        ''' </summary>
        Public Overloads Sub LoadBrowserNameAsync(ByVal BrowserID As String, ByVal userState As Object)
            If (Me.LoadBrowserNameOperationCompleted Is Nothing) Then
                Me.LoadBrowserNameOperationCompleted = AddressOf Me.OnLoadBrowserNameOperationCompleted
            End If
            Me.InvokeAsync("LoadBrowserName", New Object() {BrowserID}, Me.LoadBrowserNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadBrowserNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadBrowserNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The name is passed to subscribers through the Results array held by
                ' LoadBrowserNameCompletedEventArgs.
                RaiseEvent LoadBrowserNameCompleted(Me, New LoadBrowserNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddCallLog sends a CallLogProperties object together with an Attachments string. It
        ''' returns a CallLogProperties instance deserialized from the response, which is a separate
        ''' object from the argument passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddCallLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddCallLog(ByVal objCallLogProperty As CallLogProperties, ByVal Attachments As String) As CallLogProperties
            ' objCallLogProperty precedes Attachments in the argument array, matching the
            ' parameter order Invoke uses to name the request elements.
            Dim results() As Object = Me.Invoke("AddCallLog", New Object() {objCallLogProperty, Attachments})
            Return CType(results(0),CallLogProperties)
        End Function
        
        Public Overloads Sub AddCallLogAsync(ByVal objCallLogProperty As CallLogProperties, ByVal Attachments As String)
            Me.AddCallLogAsync(objCallLogProperty, Attachments, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps the same argument order as the blocking call and caches the AddCallLog completion
        ''' delegate on first use.
        ''' </summary>
        Public Overloads Sub AddCallLogAsync(ByVal objCallLogProperty As CallLogProperties, ByVal Attachments As String, ByVal userState As Object)
            If (Me.AddCallLogOperationCompleted Is Nothing) Then
                Me.AddCallLogOperationCompleted = AddressOf Me.OnAddCallLogOperationCompleted
            End If
            Me.InvokeAsync("AddCallLog", New Object() {objCallLogProperty, Attachments}, Me.AddCallLogOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddCallLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddCallLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned CallLogProperties is handed to subscribers inside
                ' AddCallLogCompletedEventArgs rather than returned directly.
                RaiseEvent AddCallLogCompleted(Me, New AddCallLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LoadCallLogs takes ClientID and RegionID as Integer, while the other operations here
        ''' take string IDs. Callers holding string IDs must convert them first, and the values go
        ''' out as XML integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLogs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLogs(ByVal IsActiveRequired As Boolean, ByVal ActiveValue As Boolean, ByVal ClientID As Integer, ByVal RegionID As Integer) As CallLogProperties()
            ' For example, LoadCallLogs(True, False, 5, 2) sends the array {True, False, 5, 2},
            ' with each value under the element of the parameter in the same position.
            Dim results() As Object = Me.Invoke("LoadCallLogs", New Object() {IsActiveRequired, ActiveValue, ClientID, RegionID})
            Return CType(results(0),CallLogProperties())
        End Function
        
        Public Overloads Sub LoadCallLogsAsync(ByVal IsActiveRequired As Boolean, ByVal ActiveValue As Boolean, ByVal ClientID As Integer, ByVal RegionID As Integer)
            Me.LoadCallLogsAsync(IsActiveRequired, ActiveValue, ClientID, RegionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The four filter values are forwarded with userState, and the result arrives later
        ''' through LoadCallLogsCompleted.
        ''' </summary>
        Public Overloads Sub LoadCallLogsAsync(ByVal IsActiveRequired As Boolean, ByVal ActiveValue As Boolean, ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal userState As Object)
            If (Me.LoadCallLogsOperationCompleted Is Nothing) Then
                Me.LoadCallLogsOperationCompleted = AddressOf Me.OnLoadCallLogsOperationCompleted
            End If
            Me.InvokeAsync("LoadCallLogs", New Object() {IsActiveRequired, ActiveValue, ClientID, RegionID}, Me.LoadCallLogsOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCallLogsOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLogsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' LoadCallLogsCompletedEventArgs exposes the decoded CallLogProperties array to
                ' subscribers through Results.
                RaiseEvent LoadCallLogsCompleted(Me, New LoadCallLogsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' UpdateCallLogCompletedStatus is a Sub taking two string IDs. As with the other void
        ''' operations, only an exception from Invoke signals failure.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCallLogCompletedStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateCallLogCompletedStatus(ByVal CallLogID As String, ByVal CompletedByUserID As String)
            ' CallLogID is sent before CompletedByUserID, and the empty response is discarded.
            Me.Invoke("UpdateCallLogCompletedStatus", New Object() {CallLogID, CompletedByUserID})
        End Sub
        
        Public Overloads Sub UpdateCallLogCompletedStatusAsync(ByVal CallLogID As String, ByVal CompletedByUserID As String)
            ' Forwards with Nothing as the user state, so concurrent updates cannot be told apart
            ' when they complete.
            Me.UpdateCallLogCompletedStatusAsync(CallLogID, CompletedByUserID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the status update asynchronously with the caller's userState. Completion is
        ''' delivered through the delegate stored in UpdateCallLogCompletedStatusOperationCompleted.
        ''' </summary>
        Public Overloads Sub UpdateCallLogCompletedStatusAsync(ByVal CallLogID As String, ByVal CompletedByUserID As String, ByVal userState As Object)
            ' As in every Async overload here, the delegate is created once and then reused for
            ' all later calls of this operation.
            If (Me.UpdateCallLogCompletedStatusOperationCompleted Is Nothing) Then
                Me.UpdateCallLogCompletedStatusOperationCompleted = AddressOf Me.OnUpdateCallLogCompletedStatusOperationCompleted
            End If
            ' This returns before the service responds, so code that depends on the update having
            ' been applied must wait for the completion callback.
            Me.InvokeAsync("UpdateCallLogCompletedStatus", New Object() {CallLogID, CompletedByUserID}, Me.UpdateCallLogCompletedStatusOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
