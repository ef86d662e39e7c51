' Client-side calls to a SOAP web service that reads client records and manages device types; each
' operation can be called as a blocking method or started as an event-based asynchronous call. A
' blocking method packs its arguments into an object array in declared parameter order, hands the
' array and the operation name to the base class Invoke, and casts the first returned element to
' its own return type. An asynchronous overload without userState forwards Nothing to the overload
' that takes one; that overload caches a callback delegate in a per-operation field and starts
' InvokeAsync. When the reply arrives, the matching private handler wraps the outcome in event
' arguments and raises that operation's completed event, but only if a handler is attached.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk
    
    Partial Public Class HelpDesk
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub LoadClientNameAsync(ByVal ClientID As String, ByVal OnlyActiveClients As Boolean, ByVal userState As Object)
            ' The callback delegate is created once, on the first asynchronous call, and kept in
            ' this field; later calls reuse the same instance rather than allocating a new
            ' delegate each time.
            If (Me.LoadClientNameOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance, so completion for an asynchronous
                ' call started here is always reported through this object's own
                ' LoadClientNameCompleted event.
                Me.LoadClientNameOperationCompleted = AddressOf Me.OnLoadClientNameOperationCompleted
            End If
            ' Arguments go in the order ClientID, OnlyActiveClients, matching the operation's
            ' parameter list; InvokeAsync returns at once, and userState travels with the call so
            ' a caller can tell overlapping calls apart or pass it to CancelAsync.
            Me.InvokeAsync("LoadClientName", New Object() {ClientID, OnlyActiveClients}, Me.LoadClientNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs built by the base class when the LoadClientName
        ''' call ends, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnLoadClientNameOperationCompleted(ByVal arg As Object)
            ' LoadClientNameCompletedEvent is the hidden field Visual Basic creates behind the
            ' event; it is Nothing while no handler is attached, and in that case the outcome,
            ' including any error, is silently dropped.
            If (Not (Me.LoadClientNameCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here, so this narrowing
                ' cast does not fail on the path InvokeAsync drives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the raw reply array and Error the exception, if any; the event
                ' arguments keep both, so a handler must check Error and Cancelled before reading
                ' a result.
                RaiseEvent LoadClientNameCompleted(Me, New LoadClientNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadClientNamesByStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadClientNamesByStatus(ByVal OnlyClientIDInUsersTable As Boolean, ByVal IsUserActive As Boolean) As ClientProperties()
            ' Invoke blocks until the reply arrives; a SOAP fault from the server surfaces as an
            ' exception here rather than as a return value.
            Dim results() As Object = Me.Invoke("LoadClientNamesByStatus", New Object() {OnlyClientIDInUsersTable, IsUserActive})
            ' Element zero of the reply array is the operation's return value; a missing array in
            ' the reply gives Nothing, so callers should be ready for Nothing as well as for an
            ' empty array.
            Return CType(results(0),ClientProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadClientNamesByStatusAsync(ByVal OnlyClientIDInUsersTable As Boolean, ByVal IsUserActive As Boolean)
            ' Passing Nothing as userState means the caller cannot tell this call apart from
            ' another call that also used Nothing.
            Me.LoadClientNamesByStatusAsync(OnlyClientIDInUsersTable, IsUserActive, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadClientNamesByStatusAsync(ByVal OnlyClientIDInUsersTable As Boolean, ByVal IsUserActive As Boolean, ByVal userState As Object)
            ' The same lazy caching rule as for the other operations: the delegate field stays
            ' Nothing until the first asynchronous LoadClientNamesByStatus call.
            If (Me.LoadClientNamesByStatusOperationCompleted Is Nothing) Then
                Me.LoadClientNamesByStatusOperationCompleted = AddressOf Me.OnLoadClientNamesByStatusOperationCompleted
            End If
            ' The two Boolean flags must stay in this order, OnlyClientIDInUsersTable then
            ' IsUserActive, because they are matched to the operation's parameters by position.
            Me.InvokeAsync("LoadClientNamesByStatus", New Object() {OnlyClientIDInUsersTable, IsUserActive}, Me.LoadClientNamesByStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadClientNamesByStatusOperationCompleted(ByVal arg As Object)
            ' With no subscriber to LoadClientNamesByStatusCompleted, the fetched array is
            ' discarded; attach the handler before starting the call, because a handler added
            ' after completion sees nothing.
            If (Not (Me.LoadClientNamesByStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, not just its first element, so the event
                ' argument type decides how the ClientProperties array is taken from it.
                RaiseEvent LoadClientNamesByStatusCompleted(Me, New LoadClientNamesByStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadClientID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadClientID(ByVal UserID As String) As String
            ' A single string argument is sent; a Nothing UserID is still put into the array and
            ' left to the SOAP serializer and the server to handle.
            Dim results() As Object = Me.Invoke("LoadClientID", New Object() {UserID})
            ' CType on a string result passes Nothing through unchanged, so a reply without a
            ' value yields Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadClientIDAsync(ByVal UserID As String)
            ' Shortcut overload for callers that start at most one LoadClientID call at a time or
            ' do not need to tell replies apart.
            Me.LoadClientIDAsync(UserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadClientIDAsync(ByVal UserID As String, ByVal userState As Object)
            ' First use wires OnLoadClientIDOperationCompleted into the cached field; every later
            ' LoadClientIDAsync call passes that same delegate to InvokeAsync.
            If (Me.LoadClientIDOperationCompleted Is Nothing) Then
                Me.LoadClientIDOperationCompleted = AddressOf Me.OnLoadClientIDOperationCompleted
            End If
            ' The single-element array mirrors the synchronous LoadClientID call, so both paths
            ' send an identical request.
            Me.InvokeAsync("LoadClientID", New Object() {UserID}, Me.LoadClientIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadClientIDOperationCompleted(ByVal arg As Object)
            ' The completion is reported only when LoadClientIDCompleted has at least one handler.
            If (Not (Me.LoadClientIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied unchanged, so a handler sees the same
                ' userState object that was given to LoadClientIDAsync.
                RaiseEvent LoadClientIDCompleted(Me, New LoadClientIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadClientCodeByTicketID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadClientCodeByTicketID(ByVal ID As String, ByVal _Type As TypeOfFunction) As String
            ' The TypeOfFunction value is sent alongside the ID; the serializer writes the enum
            ' member by name, so the server must know the same member names.
            Dim results() As Object = Me.Invoke("LoadClientCodeByTicketID", New Object() {ID, _Type})
            ' The reply is taken as a string with no further checks; an absent value comes back as
            ' Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadClientCodeByTicketIDAsync(ByVal ID As String, ByVal _Type As TypeOfFunction)
            ' Delegates with Nothing as userState, keeping one code path for starting the call.
            Me.LoadClientCodeByTicketIDAsync(ID, _Type, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadClientCodeByTicketIDAsync(ByVal ID As String, ByVal _Type As TypeOfFunction, ByVal userState As Object)
            ' Field is checked for Nothing before assignment so repeated asynchronous calls do not
            ' replace the delegate that InvokeAsync may still hold for a pending call.
            If (Me.LoadClientCodeByTicketIDOperationCompleted Is Nothing) Then
                Me.LoadClientCodeByTicketIDOperationCompleted = AddressOf Me.OnLoadClientCodeByTicketIDOperationCompleted
            End If
            ' ID comes before _Type in the array, the same order as in the synchronous
            ' LoadClientCodeByTicketID.
            Me.InvokeAsync("LoadClientCodeByTicketID", New Object() {ID, _Type}, Me.LoadClientCodeByTicketIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadClientCodeByTicketIDOperationCompleted(ByVal arg As Object)
            ' The result is lost when no handler is attached to LoadClientCodeByTicketIDCompleted.
            If (Not (Me.LoadClientCodeByTicketIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed over whole; reading the string out of it is left to
                ' LoadClientCodeByTicketIDCompletedEventArgs.
                RaiseEvent LoadClientCodeByTicketIDCompleted(Me, New LoadClientCodeByTicketIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadClientCodeByResponseTicketID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadClientCodeByResponseTicketID(ByVal ID As String, ByVal _Type As TypeOfFunction) As String
            ' Same argument shape as LoadClientCodeByTicketID, an ID and a TypeOfFunction, but
            ' sent to the LoadClientCodeByResponseTicketID operation, so the server resolves it
            ' separately.
            Dim results() As Object = Me.Invoke("LoadClientCodeByResponseTicketID", New Object() {ID, _Type})
            ' Element zero is returned as a string, or Nothing if the reply held no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadClientCodeByResponseTicketIDAsync(ByVal ID As String, ByVal _Type As TypeOfFunction)
            ' Forwards with Nothing as userState so all starts go through the full overload.
            Me.LoadClientCodeByResponseTicketIDAsync(ID, _Type, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadClientCodeByResponseTicketIDAsync(ByVal ID As String, ByVal _Type As TypeOfFunction, ByVal userState As Object)
            ' Lazily sets up the completion delegate for LoadClientCodeByResponseTicketID; it is
            ' shared by all later calls to this operation.
            If (Me.LoadClientCodeByResponseTicketIDOperationCompleted Is Nothing) Then
                Me.LoadClientCodeByResponseTicketIDOperationCompleted = AddressOf Me.OnLoadClientCodeByResponseTicketIDOperationCompleted
            End If
            ' The operation name passed here must match the one used by the synchronous method, or
            ' the call would be serialized against the wrong operation.
            Me.InvokeAsync("LoadClientCodeByResponseTicketID", New Object() {ID, _Type}, Me.LoadClientCodeByResponseTicketIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadClientCodeByResponseTicketIDOperationCompleted(ByVal arg As Object)
            ' Skips raising the event, and so drops any reported error, when nobody listens to
            ' LoadClientCodeByResponseTicketIDCompleted.
            If (Not (Me.LoadClientCodeByResponseTicketIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event argument keeps the base class Results array, the error, the cancelled
                ' flag and the caller's userState, in that order.
                RaiseEvent LoadClientCodeByResponseTicketIDCompleted(Me, New LoadClientCodeByResponseTicketIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsClientUsed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsClientUsed(ByVal ClientID As String) As Boolean
            ' Sends the client ID and blocks until the server answers whether the client is in
            ' use.
            Dim results() As Object = Me.Invoke("IsClientUsed", New Object() {ClientID})
            ' CType of Nothing to Boolean yields False in Visual Basic, so a reply without a value
            ' reads as not used rather than raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsClientUsedAsync(ByVal ClientID As String)
            ' Same operation as IsClientUsedAsync with a userState, started with Nothing as the
            ' state.
            Me.IsClientUsedAsync(ClientID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsClientUsedAsync(ByVal ClientID As String, ByVal userState As Object)
            ' The delegate for IsClientUsed completions is created only once per proxy instance.
            If (Me.IsClientUsedOperationCompleted Is Nothing) Then
                Me.IsClientUsedOperationCompleted = AddressOf Me.OnIsClientUsedOperationCompleted
            End If
            ' One-element argument array holding ClientID, matching the synchronous IsClientUsed
            ' call.
            Me.InvokeAsync("IsClientUsed", New Object() {ClientID}, Me.IsClientUsedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsClientUsedOperationCompleted(ByVal arg As Object)
            ' The Boolean answer reaches the caller only through IsClientUsedCompleted; with no
            ' handler it is discarded.
            If (Not (Me.IsClientUsedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler should check Error before reading the answer, since a failed call
                ' still raises this event with Error set.
                RaiseEvent IsClientUsedCompleted(Me, New IsClientUsedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadClientNames", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadClientNames() As ClientProperties()
            ' New Object(-1) {} is an empty array, so the request carries no parameters; Nothing
            ' would not be the same as an empty list here.
            Dim results() As Object = Me.Invoke("LoadClientNames", New Object(-1) {})
            ' The first reply element is cast to a ClientProperties array; Nothing passes through
            ' if the reply held no array.
            Return CType(results(0),ClientProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadClientNamesAsync()
            ' Starts LoadClientNames without a userState.
            Me.LoadClientNamesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadClientNamesAsync(ByVal userState As Object)
            ' The delegate field for LoadClientNames is filled on first use and reused afterwards.
            If (Me.LoadClientNamesOperationCompleted Is Nothing) Then
                Me.LoadClientNamesOperationCompleted = AddressOf Me.OnLoadClientNamesOperationCompleted
            End If
            ' Again an empty argument array, keeping the asynchronous request identical to the
            ' synchronous one.
            Me.InvokeAsync("LoadClientNames", New Object(-1) {}, Me.LoadClientNamesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadClientNamesOperationCompleted(ByVal arg As Object)
            ' No handler on LoadClientNamesCompleted means the returned list is thrown away.
            If (Not (Me.LoadClientNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed to LoadClientNamesCompletedEventArgs together
                ' with the outcome flags.
                RaiseEvent LoadClientNamesCompleted(Me, New LoadClientNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadClients", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadClients(ByVal IsActive As Boolean) As ClientProperties()
            ' The single IsActive flag is the only filter sent; which records come back for True
            ' or False is decided by the server.
            Dim results() As Object = Me.Invoke("LoadClients", New Object() {IsActive})
            ' Element zero is cast to a ClientProperties array; a cast failure raises
            ' InvalidCastException in the caller.
            Return CType(results(0),ClientProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadClientsAsync(ByVal IsActive As Boolean)
            ' Delegates to the userState overload with Nothing.
            Me.LoadClientsAsync(IsActive, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadClientsAsync(ByVal IsActive As Boolean, ByVal userState As Object)
            ' Creates the LoadClients completion delegate on the first asynchronous call only.
            If (Me.LoadClientsOperationCompleted Is Nothing) Then
                Me.LoadClientsOperationCompleted = AddressOf Me.OnLoadClientsOperationCompleted
            End If
            ' IsActive is boxed into the argument array, as in the synchronous LoadClients.
            Me.InvokeAsync("LoadClients", New Object() {IsActive}, Me.LoadClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadClientsOperationCompleted(ByVal arg As Object)
            ' The event is raised only when LoadClientsCompleted has subscribers.
            If (Not (Me.LoadClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are carried over so a handler can tell a failed or cancelled
                ' fetch from an empty result.
                RaiseEvent LoadClientsCompleted(Me, New LoadClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadClientCodeByClientID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadClientCodeByClientID(ByVal ClientID As String) As String
            ' Takes a client ID and blocks until the server returns the matching client code.
            Dim results() As Object = Me.Invoke("LoadClientCodeByClientID", New Object() {ClientID})
            ' The string result is passed straight back; a reply without a value gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadClientCodeByClientIDAsync(ByVal ClientID As String)
            ' Convenience overload that passes Nothing as userState.
            Me.LoadClientCodeByClientIDAsync(ClientID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadClientCodeByClientIDAsync(ByVal ClientID As String, ByVal userState As Object)
            ' The LoadClientCodeByClientID delegate is cached after first use.
            If (Me.LoadClientCodeByClientIDOperationCompleted Is Nothing) Then
                Me.LoadClientCodeByClientIDOperationCompleted = AddressOf Me.OnLoadClientCodeByClientIDOperationCompleted
            End If
            ' ClientID is the only argument, the same as in the synchronous call.
            Me.InvokeAsync("LoadClientCodeByClientID", New Object() {ClientID}, Me.LoadClientCodeByClientIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadClientCodeByClientIDOperationCompleted(ByVal arg As Object)
            ' Without a handler on LoadClientCodeByClientIDCompleted, the code and any error are
            ' discarded.
            If (Not (Me.LoadClientCodeByClientIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets a handler match this reply to the call that asked for it when
                ' several are in flight.
                RaiseEvent LoadClientCodeByClientIDCompleted(Me, New LoadClientCodeByClientIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddDeviceType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDeviceType(ByVal objDeviceTypeProperty As DeviceTypeProperties) As Boolean
            ' The whole DeviceTypeProperties object is serialized into the request; every public
            ' field or property the XML serializer writes is sent to the server.
            Dim results() As Object = Me.Invoke("AddDeviceType", New Object() {objDeviceTypeProperty})
            ' Element zero is cast to Boolean; because CType of Nothing gives False, an empty
            ' reply looks the same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddDeviceTypeAsync(ByVal objDeviceTypeProperty As DeviceTypeProperties)
            ' Starts AddDeviceType with Nothing as userState.
            Me.AddDeviceTypeAsync(objDeviceTypeProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddDeviceTypeAsync(ByVal objDeviceTypeProperty As DeviceTypeProperties, ByVal userState As Object)
            ' The AddDeviceType completion delegate is built once and reused.
            If (Me.AddDeviceTypeOperationCompleted Is Nothing) Then
                Me.AddDeviceTypeOperationCompleted = AddressOf Me.OnAddDeviceTypeOperationCompleted
            End If
            ' The object reference is placed in the array as is, and it is serialized when the
            ' request is sent.
            Me.InvokeAsync("AddDeviceType", New Object() {objDeviceTypeProperty}, Me.AddDeviceTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddDeviceTypeOperationCompleted(ByVal arg As Object)
            ' The Boolean outcome is reported only if AddDeviceTypeCompleted has a handler.
            If (Not (Me.AddDeviceTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler must look at Error first; a thrown call still raises this event, with
                ' Results not meant to be read.
                RaiseEvent AddDeviceTypeCompleted(Me, New AddDeviceTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditDeviceType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditDeviceType(ByVal objDeviceTypeProperty As DeviceTypeProperties) As Boolean
            ' Sends the full DeviceTypeProperties object for an update and blocks until the
            ' Boolean reply arrives.
            Dim results() As Object = Me.Invoke("EditDeviceType", New Object() {objDeviceTypeProperty})
            ' As with AddDeviceType, a reply without a value is read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EditDeviceTypeAsync(ByVal objDeviceTypeProperty As DeviceTypeProperties)
            ' Forwards to the userState overload with Nothing.
            Me.EditDeviceTypeAsync(objDeviceTypeProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EditDeviceTypeAsync(ByVal objDeviceTypeProperty As DeviceTypeProperties, ByVal userState As Object)
            ' The EditDeviceType delegate field is assigned only on the first asynchronous call.
            If (Me.EditDeviceTypeOperationCompleted Is Nothing) Then
                Me.EditDeviceTypeOperationCompleted = AddressOf Me.OnEditDeviceTypeOperationCompleted
            End If
            ' Argument array and operation name match the synchronous EditDeviceType exactly.
            Me.InvokeAsync("EditDeviceType", New Object() {objDeviceTypeProperty}, Me.EditDeviceTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditDeviceTypeOperationCompleted(ByVal arg As Object)
            ' No subscriber to EditDeviceTypeCompleted means the outcome is not reported.
            If (Not (Me.EditDeviceTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on so EditDeviceTypeCompletedEventArgs can hold the Boolean
                ' reply.
                RaiseEvent EditDeviceTypeCompleted(Me, New EditDeviceTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDeviceType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteDeviceType(ByVal DTID As String)
            ' The operation has no return value, so the reply array from Invoke is ignored; only
            ' an exception signals a failed call.
            Me.Invoke("DeleteDeviceType", New Object() {DTID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteDeviceTypeAsync(ByVal DTID As String)
            ' Starts DeleteDeviceType with Nothing as userState.
            Me.DeleteDeviceTypeAsync(DTID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteDeviceTypeAsync(ByVal DTID As String, ByVal userState As Object)
            ' The DeleteDeviceType delegate is created on first use and kept for later calls.
            If (Me.DeleteDeviceTypeOperationCompleted Is Nothing) Then
                Me.DeleteDeviceTypeOperationCompleted = AddressOf Me.OnDeleteDeviceTypeOperationCompleted
            End If
            ' DTID is the only argument, as in the synchronous DeleteDeviceType.
            Me.InvokeAsync("DeleteDeviceType", New Object() {DTID}, Me.DeleteDeviceTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteDeviceTypeOperationCompleted(ByVal arg As Object)
            ' A failed delete goes unnoticed when no handler is attached to
            ' DeleteDeviceTypeCompleted.
            If (Not (Me.DeleteDeviceTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Because the operation returns nothing, the plain AsyncCompletedEventArgs is used
                ' and Results is not passed on; only Error, Cancelled and UserState reach the
                ' handler.
                RaiseEvent DeleteDeviceTypeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateDeviceType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateDeviceType(ByVal DTID As String, ByVal ActiveValue As String)
            ' DTID and ActiveValue are both sent as strings in that order; the accepted values for
            ' ActiveValue are decided by the server.
            Me.Invoke("ActivateDeactivateDeviceType", New Object() {DTID, ActiveValue})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateDeactivateDeviceTypeAsync(ByVal DTID As String, ByVal ActiveValue As String)
            ' Forwards to the three-argument overload with Nothing as userState.
            Me.ActivateDeactivateDeviceTypeAsync(DTID, ActiveValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateDeactivateDeviceTypeAsync(ByVal DTID As String, ByVal ActiveValue As String, ByVal userState As Object)
            ' The ActivateDeactivateDeviceType delegate is created once per proxy instance.
            If (Me.ActivateDeactivateDeviceTypeOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateDeviceTypeOperationCompleted = AddressOf Me.OnActivateDeactivateDeviceTypeOperationCompleted
            End If
            ' Argument order DTID, ActiveValue must stay as in the synchronous call.
            Me.InvokeAsync("ActivateDeactivateDeviceType", New Object() {DTID, ActiveValue}, Me.ActivateDeactivateDeviceTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivateDeactivateDeviceTypeOperationCompleted(ByVal arg As Object)
            ' No handler on ActivateDeactivateDeviceTypeCompleted means the outcome, including
            ' errors, is dropped.
            If (Not (Me.ActivateDeactivateDeviceTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with DeleteDeviceType, no result exists, so a plain AsyncCompletedEventArgs
                ' carries only Error, Cancelled and UserState.
                RaiseEvent ActivateDeactivateDeviceTypeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadDeviceTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadDeviceTypes(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean) As DeviceTypeProperties()
            ' Two flags are sent in order: ActiveStatusRequired, then IsActive; how the server
            ' combines them to filter is up to the server.
            Dim results() As Object = Me.Invoke("LoadDeviceTypes", New Object() {ActiveStatusRequired, IsActive})
            ' The first reply element is cast to a DeviceTypeProperties array; Nothing passes
            ' through when the reply held none.
            Return CType(results(0),DeviceTypeProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadDeviceTypesAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean)
            ' Starts LoadDeviceTypes with Nothing as userState.
            Me.LoadDeviceTypesAsync(ActiveStatusRequired, IsActive, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadDeviceTypesAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean, ByVal userState As Object)
            ' The LoadDeviceTypes delegate field is filled lazily on first use.
            If (Me.LoadDeviceTypesOperationCompleted Is Nothing) Then
                Me.LoadDeviceTypesOperationCompleted = AddressOf Me.OnLoadDeviceTypesOperationCompleted
            End If
            ' Same two-flag array as the synchronous LoadDeviceTypes, in the same order.
            Me.InvokeAsync("LoadDeviceTypes", New Object() {ActiveStatusRequired, IsActive}, Me.LoadDeviceTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadDeviceTypesOperationCompleted(ByVal arg As Object)
            ' The list is delivered only when LoadDeviceTypesCompleted has subscribers.
            If (Not (Me.LoadDeviceTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole to LoadDeviceTypesCompletedEventArgs, together with the
                ' error, cancellation flag and caller state.
                RaiseEvent LoadDeviceTypesCompleted(Me, New LoadDeviceTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsDeviceTypeUsed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsDeviceTypeUsed(ByVal DTID As String) As Boolean
            ' Sends the device type ID and blocks until the server says whether it is in use.
            Dim results() As Object = Me.Invoke("IsDeviceTypeUsed", New Object() {DTID})
            ' An empty reply becomes False through CType, which reads as not in use.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsDeviceTypeUsedAsync(ByVal DTID As String)
            ' Convenience overload passing Nothing as userState.
            Me.IsDeviceTypeUsedAsync(DTID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsDeviceTypeUsedAsync(ByVal DTID As String, ByVal userState As Object)
            ' The IsDeviceTypeUsed delegate is created once and reused for every later call.
            If (Me.IsDeviceTypeUsedOperationCompleted Is Nothing) Then
                Me.IsDeviceTypeUsedOperationCompleted = AddressOf Me.OnIsDeviceTypeUsedOperationCompleted
            End If
            ' DTID is the single argument, matching the synchronous IsDeviceTypeUsed.
            Me.InvokeAsync("IsDeviceTypeUsed", New Object() {DTID}, Me.IsDeviceTypeUsedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsDeviceTypeUsedOperationCompleted(ByVal arg As Object)
            ' Without a handler on IsDeviceTypeUsedCompleted, the answer is discarded.
            If (Not (Me.IsDeviceTypeUsedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error should be checked before the Boolean is read, because failed calls also
                ' raise this event.
                RaiseEvent IsDeviceTypeUsedCompleted(Me, New IsDeviceTypeUsedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
