' Exposes user and support-category operations of the HelpDesk SOAP client, each in a blocking
' form and an event-based asynchronous form. A blocking call packs its arguments into an object
' array in parameter order, passes it with the operation name to the base class Invoke, and casts
' the first element of the returned array to the declared result type. An asynchronous starter
' creates a completion delegate on first use, caches it in a per-operation field, and hands it to
' InvokeAsync along with the arguments and the caller's userState. When the base class calls that
' delegate back, the matching On...Completed handler wraps the outcome in event arguments and
' raises the operation's Completed event, but only if a handler is attached. Option Strict Off
' allows implicit narrowing conversions and late binding throughout the file.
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
        
        '''<remarks/>
        Public Overloads Sub IsUserUsedAsync(ByVal UserID As String, ByVal userState As Object)
            ' The completion delegate is built once per client instance and reused for every later
            ' IsUserUsed call on it, so repeated starts do not allocate a new delegate each time.
            If (Me.IsUserUsedOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance's handler, so the completion is routed back to
                ' the same client object that started the call and raises that object's event.
                Me.IsUserUsedOperationCompleted = AddressOf Me.OnIsUserUsedOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class later calls the cached delegate through
            ' the synchronization context captured when the call started, passing an
            ' InvokeCompletedEventArgs. The userState comes back unchanged in the completed event
            ' and is also the value CancelAsync takes to identify this call.
            Me.InvokeAsync("IsUserUsed", New Object() {UserID}, Me.IsUserUsedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the completion payload as a plain Object because that is the shape of the
        ''' SendOrPostCallback delegate the base class invokes, then turns it into the typed
        ''' IsUserUsedCompleted event.
        ''' </summary>
        Private Sub OnIsUserUsedOperationCompleted(ByVal arg As Object)
            ' IsUserUsedCompletedEvent is the hidden backing field that VB creates for the
            ' IsUserUsedCompleted event. It is Nothing while no handler is attached, and in that
            ' case the outcome is dropped without building any event arguments.
            If (Not (Me.IsUserUsedCompletedEvent) Is Nothing) Then
                ' The cast holds because the base class passes its callback an
                ' InvokeCompletedEventArgs. A failed or cancelled call still arrives here, with
                ' Error or Cancelled set, instead of throwing.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the deserialized return values for the event arguments class to
                ' read. Error, Cancelled and UserState are forwarded unchanged, so a handler can
                ' tell success from failure and match the event to the call it started.
                RaiseEvent IsUserUsedCompleted(Me, New IsUserUsedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangePassword", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangePassword(ByVal UserID As String, ByVal NewPassword As String) As Boolean
            ' Invoke blocks until the response arrives and finds the operation by this string, so
            ' the string must match the method's own name exactly. It binds the array elements to
            ' the parameters by position, so UserID must come before NewPassword. A SOAP fault or
            ' a transport failure surfaces here as an exception rather than as a False result.
            Dim results() As Object = Me.Invoke("ChangePassword", New Object() {UserID, NewPassword})
            ' Element 0 holds the deserialized return value. For example, a response whose result
            ' element reads true gives results(0) = True, which the cast returns as is.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChangePasswordAsync(ByVal UserID As String, ByVal NewPassword As String)
            ' Passing Nothing as userState leaves UserState empty in the completed event, so a
            ' handler cannot tell two overlapping ChangePassword calls apart.
            Me.ChangePasswordAsync(UserID, NewPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChangePasswordAsync(ByVal UserID As String, ByVal NewPassword As String, ByVal userState As Object)
            ' Uses the same lazy, one-time setup of the cached delegate as every other operation
            ' here. The field is reused on each later start.
            If (Me.ChangePasswordOperationCompleted Is Nothing) Then
                Me.ChangePasswordOperationCompleted = AddressOf Me.OnChangePasswordOperationCompleted
            End If
            ' The argument order must match the blocking overload and the service signature:
            ' UserID first, then NewPassword.
            Me.InvokeAsync("ChangePassword", New Object() {UserID, NewPassword}, Me.ChangePasswordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the untyped completion payload into the ChangePasswordCompleted event for
        ''' subscribers on this client.
        ''' </summary>
        Private Sub OnChangePasswordOperationCompleted(ByVal arg As Object)
            ' Skips all work when nobody has subscribed, so a fire-and-forget ChangePasswordAsync
            ' simply discards its outcome.
            If (Not (Me.ChangePasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ChangePasswordCompletedEventArgs receives the raw Results array, and the Boolean
                ' outcome sits in its first element, just as in the blocking ChangePassword.
                RaiseEvent ChangePasswordCompleted(Me, New ChangePasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadUserTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadUserTypes() As UserTypeProperties()
            ' New Object(-1) {} declares an array whose upper bound is -1, which means it has zero
            ' elements. This is how a parameterless operation is sent.
            Dim results() As Object = Me.Invoke("LoadUserTypes", New Object(-1) {})
            ' If the response holds no array, the deserialized value can be Nothing, and CType
            ' passes Nothing through unchanged. Callers should therefore test for Nothing as well
            ' as for an empty array.
            Return CType(results(0),UserTypeProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadUserTypesAsync()
            ' Starts the parameterless call with no userState, so the completed event carries
            ' Nothing as its state.
            Me.LoadUserTypesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadUserTypesAsync(ByVal userState As Object)
            ' Creates the LoadUserTypes completion delegate on the first asynchronous request and
            ' keeps it for reuse afterwards.
            If (Me.LoadUserTypesOperationCompleted Is Nothing) Then
                Me.LoadUserTypesOperationCompleted = AddressOf Me.OnLoadUserTypesOperationCompleted
            End If
            ' Sends the same empty argument array as the blocking LoadUserTypes, since the
            ' operation takes no parameters.
            Me.InvokeAsync("LoadUserTypes", New Object(-1) {}, Me.LoadUserTypesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LoadUserTypesCompleted from the base class callback, using the shared completion
        ''' pattern of this client.
        ''' </summary>
        Private Sub OnLoadUserTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadUserTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The UserTypeProperties array stays inside Results, and the event arguments class
                ' is responsible for exposing it.
                RaiseEvent LoadUserTypesCompleted(Me, New LoadUserTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadUserNamesByGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadUserNamesByGroup(ByVal GroupID As String) As UserProperties()
            ' GroupID is sent as a String, so the service receives whatever text the caller
            ' supplies, with no conversion or validation on the client side.
            Dim results() As Object = Me.Invoke("LoadUserNamesByGroup", New Object() {GroupID})
            ' The first result element is cast to a UserProperties array, and a Nothing result
            ' passes through the cast unchanged.
            Return CType(results(0),UserProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadUserNamesByGroupAsync(ByVal GroupID As String)
            ' Convenience overload that forwards GroupID and a Nothing userState to the full
            ' overload.
            Me.LoadUserNamesByGroupAsync(GroupID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadUserNamesByGroupAsync(ByVal GroupID As String, ByVal userState As Object)
            ' Lazily creates the completion delegate for LoadUserNamesByGroup, which is reused for
            ' every later asynchronous call on this instance.
            If (Me.LoadUserNamesByGroupOperationCompleted Is Nothing) Then
                Me.LoadUserNamesByGroupOperationCompleted = AddressOf Me.OnLoadUserNamesByGroupOperationCompleted
            End If
            ' The argument array must keep the same single GroupID element as the blocking call,
            ' because the operation is matched by name and position.
            Me.InvokeAsync("LoadUserNamesByGroup", New Object() {GroupID}, Me.LoadUserNamesByGroupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the LoadUserNamesByGroup outcome to subscribers through the typed completed
        ''' event.
        ''' </summary>
        Private Sub OnLoadUserNamesByGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadUserNamesByGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result array, error, cancellation flag and caller state all travel together,
                ' so a handler must check Error before it reads the result.
                RaiseEvent LoadUserNamesByGroupCompleted(Me, New LoadUserNamesByGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadSelectedUserNamesForGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadSelectedUserNamesForGroup(ByVal GroupID As String, ByVal Level As String) As UserProperties()
            ' GroupID and Level are both strings and are sent in that order. Swapping them would
            ' bind each value to the other's parameter on the service.
            Dim results() As Object = Me.Invoke("LoadSelectedUserNamesForGroup", New Object() {GroupID, Level})
            ' Returns the first result element as a UserProperties array, and that value may be
            ' Nothing.
            Return CType(results(0),UserProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadSelectedUserNamesForGroupAsync(ByVal GroupID As String, ByVal Level As String)
            ' Passes Nothing as userState, so overlapping calls cannot be told apart in the
            ' completed event.
            Me.LoadSelectedUserNamesForGroupAsync(GroupID, Level, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadSelectedUserNamesForGroupAsync(ByVal GroupID As String, ByVal Level As String, ByVal userState As Object)
            ' One cached delegate serves every LoadSelectedUserNamesForGroup request made through
            ' this instance.
            If (Me.LoadSelectedUserNamesForGroupOperationCompleted Is Nothing) Then
                Me.LoadSelectedUserNamesForGroupOperationCompleted = AddressOf Me.OnLoadSelectedUserNamesForGroupOperationCompleted
            End If
            ' The two-element argument array matches the order used by the blocking overload:
            ' GroupID, then Level.
            Me.InvokeAsync("LoadSelectedUserNamesForGroup", New Object() {GroupID, Level}, Me.LoadSelectedUserNamesForGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadSelectedUserNamesForGroupOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the completion is ignored, and any error it carried goes
            ' unreported.
            If (Not (Me.LoadSelectedUserNamesForGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data for LoadSelectedUserNamesForGroupCompleted, forwarding
                ' Error and Cancelled unchanged.
                RaiseEvent LoadSelectedUserNamesForGroupCompleted(Me, New LoadSelectedUserNamesForGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadUserEmailMobile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadUserEmailMobile(ByVal ClientID As Integer, ByVal EscalationLevel As String, ByVal TypeOfMailSMS As EnumTypeOfMailSMS) As UserProperties()
            ' ClientID is an Integer here, while LoadUserNamesByClientID takes ClientID as a
            ' String, so the two are checked differently at compile time. The XML serializer
            ' writes TypeOfMailSMS by its enum member name unless the enum carries XmlEnum
            ' attributes, so renaming a member changes what the service receives.
            Dim results() As Object = Me.Invoke("LoadUserEmailMobile", New Object() {ClientID, EscalationLevel, TypeOfMailSMS})
            ' The recipients come back as a UserProperties array in the first result element.
            Return CType(results(0),UserProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadUserEmailMobileAsync(ByVal ClientID As Integer, ByVal EscalationLevel As String, ByVal TypeOfMailSMS As EnumTypeOfMailSMS)
            ' Forwards all three arguments with a Nothing userState to the four-argument overload.
            Me.LoadUserEmailMobileAsync(ClientID, EscalationLevel, TypeOfMailSMS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadUserEmailMobileAsync(ByVal ClientID As Integer, ByVal EscalationLevel As String, ByVal TypeOfMailSMS As EnumTypeOfMailSMS, ByVal userState As Object)
            ' Creates the LoadUserEmailMobile callback once, and later calls reuse it.
            If (Me.LoadUserEmailMobileOperationCompleted Is Nothing) Then
                Me.LoadUserEmailMobileOperationCompleted = AddressOf Me.OnLoadUserEmailMobileOperationCompleted
            End If
            ' The three arguments keep the order ClientID, EscalationLevel, TypeOfMailSMS,
            ' matching the blocking call and the service signature.
            Me.InvokeAsync("LoadUserEmailMobile", New Object() {ClientID, EscalationLevel, TypeOfMailSMS}, Me.LoadUserEmailMobileOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadUserEmailMobileOperationCompleted(ByVal arg As Object)
            ' The null check on the event's backing field prevents building event arguments that
            ' nobody would receive.
            If (Not (Me.LoadUserEmailMobileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the recipient list, or the error, through LoadUserEmailMobileCompleted.
                RaiseEvent LoadUserEmailMobileCompleted(Me, New LoadUserEmailMobileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadUserEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadUserEmail(ByVal UserID As String) As String
            ' This operation returns a single String rather than an array, read from the first
            ' result element.
            Dim results() As Object = Me.Invoke("LoadUserEmail", New Object() {UserID})
            ' A response that carries no value yields Nothing, and CType returns Nothing rather
            ' than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadUserEmailAsync(ByVal UserID As String)
            ' Starts the asynchronous lookup with no caller state.
            Me.LoadUserEmailAsync(UserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadUserEmailAsync(ByVal UserID As String, ByVal userState As Object)
            ' Lazily creates and caches the LoadUserEmail completion delegate.
            If (Me.LoadUserEmailOperationCompleted Is Nothing) Then
                Me.LoadUserEmailOperationCompleted = AddressOf Me.OnLoadUserEmailOperationCompleted
            End If
            ' Sends the single UserID argument, and the callback fires when the response or an
            ' error arrives.
            Me.InvokeAsync("LoadUserEmail", New Object() {UserID}, Me.LoadUserEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadUserEmailOperationCompleted(ByVal arg As Object)
            ' Raises nothing if no handler is subscribed.
            If (Not (Me.LoadUserEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result stays in Results for LoadUserEmailCompletedEventArgs to
                ' expose.
                RaiseEvent LoadUserEmailCompleted(Me, New LoadUserEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadUserNamesByClientID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadUserNamesByClientID(ByVal ClientID As String) As UserProperties()
            ' ClientID is a String for this operation, and it is sent as text exactly as given.
            Dim results() As Object = Me.Invoke("LoadUserNamesByClientID", New Object() {ClientID})
            Return CType(results(0),UserProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadUserNamesByClientIDAsync(ByVal ClientID As String)
            ' Delegates to the two-argument overload with Nothing as userState.
            Me.LoadUserNamesByClientIDAsync(ClientID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadUserNamesByClientIDAsync(ByVal ClientID As String, ByVal userState As Object)
            ' Caches the LoadUserNamesByClientID completion delegate on its first use.
            If (Me.LoadUserNamesByClientIDOperationCompleted Is Nothing) Then
                Me.LoadUserNamesByClientIDOperationCompleted = AddressOf Me.OnLoadUserNamesByClientIDOperationCompleted
            End If
            ' The single-element array mirrors the blocking call's argument list.
            Me.InvokeAsync("LoadUserNamesByClientID", New Object() {ClientID}, Me.LoadUserNamesByClientIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadUserNamesByClientIDOperationCompleted(ByVal arg As Object)
            ' The completion is discarded when LoadUserNamesByClientIDCompleted has no
            ' subscribers.
            If (Not (Me.LoadUserNamesByClientIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the user array and the completion status to subscribers.
                RaiseEvent LoadUserNamesByClientIDCompleted(Me, New LoadUserNamesByClientIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadAllUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadAllUsers() As UserProperties()
            ' This operation takes no parameters, so an empty argument array is sent.
            Dim results() As Object = Me.Invoke("LoadAllUsers", New Object(-1) {})
            ' The first element holds every returned user as a UserProperties array, or Nothing.
            Return CType(results(0),UserProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadAllUsersAsync()
            ' Starts LoadAllUsers asynchronously with no state object attached.
            Me.LoadAllUsersAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadAllUsersAsync(ByVal userState As Object)
            ' Creates the LoadAllUsers completion delegate only once per instance.
            If (Me.LoadAllUsersOperationCompleted Is Nothing) Then
                Me.LoadAllUsersOperationCompleted = AddressOf Me.OnLoadAllUsersOperationCompleted
            End If
            ' Uses the same empty argument array as the blocking LoadAllUsers.
            Me.InvokeAsync("LoadAllUsers", New Object(-1) {}, Me.LoadAllUsersOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadAllUsersOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before doing any work.
            If (Not (Me.LoadAllUsersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the LoadAllUsers result and status through the typed event arguments.
                RaiseEvent LoadAllUsersCompleted(Me, New LoadAllUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddSupportCategory_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddSupportCategory_ALDADEX(ByVal objSupportCategoryProperty As SupportCategoryProperties) As Boolean
            ' The whole SupportCategoryProperties object goes as one parameter, and the XML
            ' serializer writes its public read/write members into the request.
            Dim results() As Object = Me.Invoke("AddSupportCategory_ALDADEX", New Object() {objSupportCategoryProperty})
            ' The Boolean is the service's answer to the add request. A False result is a normal
            ' reply, distinct from the exception thrown on a fault.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddSupportCategory_ALDADEXAsync(ByVal objSupportCategoryProperty As SupportCategoryProperties)
            ' Forwards the category object with Nothing as userState.
            Me.AddSupportCategory_ALDADEXAsync(objSupportCategoryProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddSupportCategory_ALDADEXAsync(ByVal objSupportCategoryProperty As SupportCategoryProperties, ByVal userState As Object)
            ' Caches the completion delegate for the add operation.
            If (Me.AddSupportCategory_ALDADEXOperationCompleted Is Nothing) Then
                Me.AddSupportCategory_ALDADEXOperationCompleted = AddressOf Me.OnAddSupportCategory_ALDADEXOperationCompleted
            End If
            ' Sends the category object asynchronously, and its serialization happens inside the
            ' base class.
            Me.InvokeAsync("AddSupportCategory_ALDADEX", New Object() {objSupportCategoryProperty}, Me.AddSupportCategory_ALDADEXOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddSupportCategory_ALDADEXOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.AddSupportCategory_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome travels in Results to
                ' AddSupportCategory_ALDADEXCompletedEventArgs.
                RaiseEvent AddSupportCategory_ALDADEXCompleted(Me, New AddSupportCategory_ALDADEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditSupportCategory_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditSupportCategory_ALDADEX(ByVal objSupportCategoryProperty As SupportCategoryProperties) As Boolean
            ' The edit operation sends the same kind of category object as the add operation,
            ' serialized the same way.
            Dim results() As Object = Me.Invoke("EditSupportCategory_ALDADEX", New Object() {objSupportCategoryProperty})
            ' Returns the Boolean answer from the first result element.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EditSupportCategory_ALDADEXAsync(ByVal objSupportCategoryProperty As SupportCategoryProperties)
            ' Convenience overload that supplies a Nothing userState.
            Me.EditSupportCategory_ALDADEXAsync(objSupportCategoryProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EditSupportCategory_ALDADEXAsync(ByVal objSupportCategoryProperty As SupportCategoryProperties, ByVal userState As Object)
            ' Lazily creates the edit completion delegate.
            If (Me.EditSupportCategory_ALDADEXOperationCompleted Is Nothing) Then
                Me.EditSupportCategory_ALDADEXOperationCompleted = AddressOf Me.OnEditSupportCategory_ALDADEXOperationCompleted
            End If
            ' Passes the category object in a one-element array, matching the blocking edit call.
            Me.InvokeAsync("EditSupportCategory_ALDADEX", New Object() {objSupportCategoryProperty}, Me.EditSupportCategory_ALDADEXOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditSupportCategory_ALDADEXOperationCompleted(ByVal arg As Object)
            ' The edit outcome is dropped if no handler is subscribed.
            If (Not (Me.EditSupportCategory_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the edit result and status for EditSupportCategory_ALDADEXCompleted.
                RaiseEvent EditSupportCategory_ALDADEXCompleted(Me, New EditSupportCategory_ALDADEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteSupportCategory_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteSupportCategory_ALDADEX(ByVal SupportCategoryID As String)
            ' The operation returns nothing, so the array Invoke returns is discarded, and a
            ' failure shows up only as an exception from Invoke.
            Me.Invoke("DeleteSupportCategory_ALDADEX", New Object() {SupportCategoryID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSupportCategory_ALDADEXAsync(ByVal SupportCategoryID As String)
            ' Starts the delete with no caller state.
            Me.DeleteSupportCategory_ALDADEXAsync(SupportCategoryID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSupportCategory_ALDADEXAsync(ByVal SupportCategoryID As String, ByVal userState As Object)
            ' Caches the delete completion delegate on its first use.
            If (Me.DeleteSupportCategory_ALDADEXOperationCompleted Is Nothing) Then
                Me.DeleteSupportCategory_ALDADEXOperationCompleted = AddressOf Me.OnDeleteSupportCategory_ALDADEXOperationCompleted
            End If
            ' Sends SupportCategoryID as a String. LoadSupportCategoryName_ALDADEX takes the same
            ' ID as an Integer.
            Me.InvokeAsync("DeleteSupportCategory_ALDADEX", New Object() {SupportCategoryID}, Me.DeleteSupportCategory_ALDADEXOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSupportCategory_ALDADEXOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failed asynchronous delete is never reported.
            If (Not (Me.DeleteSupportCategory_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Because there is no return value, plain AsyncCompletedEventArgs are raised and
                ' invokeArgs.Results is ignored. Handlers can read only Error, Cancelled and
                ' UserState.
                RaiseEvent DeleteSupportCategory_ALDADEXCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateSupportCategory_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateSupportCategory_ALDADEX(ByVal SupportCategoryID As String, ByVal ActiveValue As String)
            ' ActiveValue is a String, not a Boolean, so the service receives the caller's text
            ' unchanged, and this operation returns no result.
            Me.Invoke("ActivateDeactivateSupportCategory_ALDADEX", New Object() {SupportCategoryID, ActiveValue})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateDeactivateSupportCategory_ALDADEXAsync(ByVal SupportCategoryID As String, ByVal ActiveValue As String)
            ' Forwards both strings with a Nothing userState.
            Me.ActivateDeactivateSupportCategory_ALDADEXAsync(SupportCategoryID, ActiveValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateDeactivateSupportCategory_ALDADEXAsync(ByVal SupportCategoryID As String, ByVal ActiveValue As String, ByVal userState As Object)
            ' Creates the activate/deactivate completion delegate once per instance.
            If (Me.ActivateDeactivateSupportCategory_ALDADEXOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateSupportCategory_ALDADEXOperationCompleted = AddressOf Me.OnActivateDeactivateSupportCategory_ALDADEXOperationCompleted
            End If
            ' The argument order is SupportCategoryID, then ActiveValue, matching the blocking
            ' call.
            Me.InvokeAsync("ActivateDeactivateSupportCategory_ALDADEX", New Object() {SupportCategoryID, ActiveValue}, Me.ActivateDeactivateSupportCategory_ALDADEXOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivateDeactivateSupportCategory_ALDADEXOperationCompleted(ByVal arg As Object)
            ' The outcome is ignored when nobody has subscribed.
            If (Not (Me.ActivateDeactivateSupportCategory_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the delete operation, only the status is reported, through the base
                ' AsyncCompletedEventArgs.
                RaiseEvent ActivateDeactivateSupportCategory_ALDADEXCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadSupportCategoriesNames_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadSupportCategoriesNames_ALDADEX(ByVal ServiceID As Integer, ByVal OnlyActiveSupportCategories As Boolean) As SupportCategoryProperties()
            ' ServiceID is sent first and the OnlyActiveSupportCategories flag second, and the
            ' flag is serialized as an XML boolean.
            Dim results() As Object = Me.Invoke("LoadSupportCategoriesNames_ALDADEX", New Object() {ServiceID, OnlyActiveSupportCategories})
            ' Returns the category list from the first result element, and that list may be
            ' Nothing.
            Return CType(results(0),SupportCategoryProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadSupportCategoriesNames_ALDADEXAsync(ByVal ServiceID As Integer, ByVal OnlyActiveSupportCategories As Boolean)
            ' Forwards both arguments with no caller state.
            Me.LoadSupportCategoriesNames_ALDADEXAsync(ServiceID, OnlyActiveSupportCategories, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadSupportCategoriesNames_ALDADEXAsync(ByVal ServiceID As Integer, ByVal OnlyActiveSupportCategories As Boolean, ByVal userState As Object)
            ' Lazily creates the completion delegate for the category-name list.
            If (Me.LoadSupportCategoriesNames_ALDADEXOperationCompleted Is Nothing) Then
                Me.LoadSupportCategoriesNames_ALDADEXOperationCompleted = AddressOf Me.OnLoadSupportCategoriesNames_ALDADEXOperationCompleted
            End If
            ' The two-element array mirrors the blocking call's parameter order.
            Me.InvokeAsync("LoadSupportCategoriesNames_ALDADEX", New Object() {ServiceID, OnlyActiveSupportCategories}, Me.LoadSupportCategoriesNames_ALDADEXOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadSupportCategoriesNames_ALDADEXOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when LoadSupportCategoriesNames_ALDADEXCompleted has
            ' no handler.
            If (Not (Me.LoadSupportCategoriesNames_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the category array, or the error, to subscribers.
                RaiseEvent LoadSupportCategoriesNames_ALDADEXCompleted(Me, New LoadSupportCategoriesNames_ALDADEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadSupportCategoryName_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadSupportCategoryName_ALDADEX(ByVal SupportCategoryID As Integer, ByVal OnlyActiveSupportCategories As Boolean) As String
            ' SupportCategoryID is an Integer here and is sent together with the active-only flag.
            Dim results() As Object = Me.Invoke("LoadSupportCategoryName_ALDADEX", New Object() {SupportCategoryID, OnlyActiveSupportCategories})
            ' The single category name comes back as a String, which is Nothing when the response
            ' holds no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadSupportCategoryName_ALDADEXAsync(ByVal SupportCategoryID As Integer, ByVal OnlyActiveSupportCategories As Boolean)
            ' Forwards to the three-argument overload with Nothing as userState.
            Me.LoadSupportCategoryName_ALDADEXAsync(SupportCategoryID, OnlyActiveSupportCategories, Nothing)
        End Sub
        
    End Class
    
End Namespace
