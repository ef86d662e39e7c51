' Client proxy for help-desk SOAP operations: it calls server operations for device types,
' escalation mappings and users, automatic ticket escalation, directory creation, message
' retrieval and region maintenance as if they were local methods. Each operation has a blocking
' method and two Async overloads. The blocking method passes its arguments to the inherited Invoke
' and casts the first element of the reply. The shorter Async overload passes Nothing as the user
' state to the longer one. The longer one caches a per-operation completion callback in a field on
' first use and hands it to InvokeAsync. When the reply arrives, the matching On...Completed
' method wraps the outcome and raises that operation's Completed event, but only if a handler is
' attached. All operations share the inherited protocol object's Url, credentials and timeout.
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
        ''' The attribute sets the SOAP action, namespaces and literal wrapped encoding, so the
        ''' parameter name DTID becomes an XML element name. The string "LoadDeviceType" passed to
        ''' Invoke must match this method's name, because the protocol finds the method's attribute
        ''' and parameter metadata by that name. Renaming either the method or the parameter changes
        ''' or breaks the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadDeviceType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadDeviceType(ByVal DTID As String) As String
            ' Invoke serializes the one-element argument array into the request body and blocks
            ' until the reply is read. A SOAP fault or transport failure is thrown here as an
            ' exception, not returned as a value.
            Dim results() As Object = Me.Invoke("LoadDeviceType", New Object() {DTID})
            ' results holds the deserialized return value at index 0, followed by any ByRef
            ' values. This method has no ByRef parameters, so only element 0 is read. It is cast
            ' to String, and a Nothing element stays Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as the user state means a handler cannot use e.UserState to tell this
        ''' call apart from other pending LoadDeviceType calls.
        ''' </summary>
        Public Overloads Sub LoadDeviceTypeAsync(ByVal DTID As String)
            Me.LoadDeviceTypeAsync(DTID, Nothing)
        End Sub
        
        Public Overloads Sub LoadDeviceTypeAsync(ByVal DTID As String, ByVal userState As Object)
            ' The callback delegate is created once per proxy instance and reused by every later
            ' call, so repeated async calls do not allocate a new delegate each time.
            If (Me.LoadDeviceTypeOperationCompleted Is Nothing) Then
                Me.LoadDeviceTypeOperationCompleted = AddressOf Me.OnLoadDeviceTypeOperationCompleted
            End If
            ' InvokeAsync returns at once. The cached callback is later posted through the
            ' synchronization context that was current at this call, so in a UI application the
            ' Completed event runs on the calling thread.
            Me.InvokeAsync("LoadDeviceType", New Object() {DTID}, Me.LoadDeviceTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is typed as Object because the callback has the SendOrPostCallback shape. It carries
        ''' the InvokeCompletedEventArgs that InvokeAsync built for this call.
        ''' </summary>
        Private Sub OnLoadDeviceTypeOperationCompleted(ByVal arg As Object)
            ' LoadDeviceTypeCompletedEvent is the hidden delegate field that VB creates behind the
            ' LoadDeviceTypeCompleted event. If no handler is attached, the reply is dropped
            ' silently, including any error.
            If (Not (Me.LoadDeviceTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. On failure
                ' Error is set and nothing is rethrown here, so handlers must check Error before
                ' reading the result.
                RaiseEvent LoadDeviceTypeCompleted(Me, New LoadDeviceTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The whole EscalationMappingProperties array goes out in one request, and the server
        ''' answers with a single Boolean for the batch rather than one per mapping.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssignEscalationMapping", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AssignEscalationMapping(ByVal objArrEM() As EscalationMappingProperties) As Boolean
            Dim results() As Object = Me.Invoke("AssignEscalationMapping", New Object() {objArrEM})
            ' If element 0 is Nothing, VB converts it to False. The caller then cannot tell an
            ' empty reply from a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, so several concurrent mapping calls cannot be
        ''' matched to their replies by state.
        ''' </summary>
        Public Overloads Sub AssignEscalationMappingAsync(ByVal objArrEM() As EscalationMappingProperties)
            Me.AssignEscalationMappingAsync(objArrEM, Nothing)
        End Sub
        
        Public Overloads Sub AssignEscalationMappingAsync(ByVal objArrEM() As EscalationMappingProperties, ByVal userState As Object)
            ' Lazy set-up of the cached callback: the first async call stores the delegate, and
            ' later calls skip this branch.
            If (Me.AssignEscalationMappingOperationCompleted Is Nothing) Then
                Me.AssignEscalationMappingOperationCompleted = AddressOf Me.OnAssignEscalationMappingOperationCompleted
            End If
            ' objArrEM is wrapped as one argument, so the outer array always has length 1. For
            ' example, three mappings still give New Object() {objArrEM}, whose length is 1, and
            ' the three mappings are serialized inside that one element.
            Me.InvokeAsync("AssignEscalationMapping", New Object() {objArrEM}, Me.AssignEscalationMappingOperationCompleted, userState)
        End Sub
        
        Private Sub OnAssignEscalationMappingOperationCompleted(ByVal arg As Object)
            ' No attached handler means the Boolean result of an async assignment is never seen by
            ' any caller.
            If (Not (Me.AssignEscalationMappingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive the raw Results array, whose element 0 carries
                ' the same Boolean that the blocking form returns.
                RaiseEvent AssignEscalationMappingCompleted(Me, New AssignEscalationMappingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both keys are sent as strings, not numbers, so any numeric level must be formatted as
        ''' text by the caller before the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveEscalationByGroupAndLevel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveEscalationByGroupAndLevel(ByVal RegionID As String, ByVal EscalationLevel As String) As Boolean
            ' Invoke matches array elements to parameters by position, so the order must stay
            ' RegionID then EscalationLevel. Swapping two strings still compiles but sends each
            ' value under the other element name.
            Dim results() As Object = Me.Invoke("RemoveEscalationByGroupAndLevel", New Object() {RegionID, EscalationLevel})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub RemoveEscalationByGroupAndLevelAsync(ByVal RegionID As String, ByVal EscalationLevel As String)
            Me.RemoveEscalationByGroupAndLevelAsync(RegionID, EscalationLevel, Nothing)
        End Sub
        
        ''' <summary>
        ''' The two strings are packed in the same order as in the blocking form. The callback is
        ''' cached in this operation's own field, so it cannot fire another operation's event.
        ''' </summary>
        Public Overloads Sub RemoveEscalationByGroupAndLevelAsync(ByVal RegionID As String, ByVal EscalationLevel As String, ByVal userState As Object)
            If (Me.RemoveEscalationByGroupAndLevelOperationCompleted Is Nothing) Then
                Me.RemoveEscalationByGroupAndLevelOperationCompleted = AddressOf Me.OnRemoveEscalationByGroupAndLevelOperationCompleted
            End If
            Me.InvokeAsync("RemoveEscalationByGroupAndLevel", New Object() {RegionID, EscalationLevel}, Me.RemoveEscalationByGroupAndLevelOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveEscalationByGroupAndLevelOperationCompleted(ByVal arg As Object)
            ' The handler check and the event raise both read the same event, so an unsubscribed
            ' caller simply loses the Boolean outcome.
            If (Not (Me.RemoveEscalationByGroupAndLevelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RemoveEscalationByGroupAndLevelCompleted(Me, New RemoveEscalationByGroupAndLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns nothing, yet the blocking form still waits for the
        ''' server's reply, so a fault raised on the server is thrown to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AutoEscalateTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AutoEscalateTicket()
            ' New Object(-1) {} declares upper bound -1, which gives an empty array of length 0,
            ' as a parameterless operation requires.
            Me.Invoke("AutoEscalateTicket", New Object(-1) {})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub AutoEscalateTicketAsync()
            Me.AutoEscalateTicketAsync(Nothing)
        End Sub
        
        Public Overloads Sub AutoEscalateTicketAsync(ByVal userState As Object)
            ' Same lazy caching as the other operations. The field is separate from every other
            ' operation's field, so this completion is routed only to AutoEscalateTicketCompleted.
            If (Me.AutoEscalateTicketOperationCompleted Is Nothing) Then
                Me.AutoEscalateTicketOperationCompleted = AddressOf Me.OnAutoEscalateTicketOperationCompleted
            End If
            ' Uses the same empty argument array as the blocking form, since the server operation
            ' takes no parameters.
            Me.InvokeAsync("AutoEscalateTicket", New Object(-1) {}, Me.AutoEscalateTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnAutoEscalateTicketOperationCompleted(ByVal arg As Object)
            If (Not (Me.AutoEscalateTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value, the plain AsyncCompletedEventArgs is used and
                ' invokeArgs.Results is not passed on. Only error, cancellation and user state
                ' reach the handler.
                RaiseEvent AutoEscalateTicketCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RegionIDs is a single String and is sent as one element; this method does not split or
        ''' validate it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadUsersForEscalation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadUsersForEscalation(ByVal RegionIDs As String, ByVal EscalationLevel As String) As UserProperties()
            Dim results() As Object = Me.Invoke("LoadUsersForEscalation", New Object() {RegionIDs, EscalationLevel})
            ' The cast needs element 0 to be a UserProperties array. If the element is Nothing,
            ' the cast returns Nothing, so callers must handle Nothing as well as an empty array.
            Return CType(results(0),UserProperties())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub LoadUsersForEscalationAsync(ByVal RegionIDs As String, ByVal EscalationLevel As String)
            Me.LoadUsersForEscalationAsync(RegionIDs, EscalationLevel, Nothing)
        End Sub
        
        Public Overloads Sub LoadUsersForEscalationAsync(ByVal RegionIDs As String, ByVal EscalationLevel As String, ByVal userState As Object)
            If (Me.LoadUsersForEscalationOperationCompleted Is Nothing) Then
                Me.LoadUsersForEscalationOperationCompleted = AddressOf Me.OnLoadUsersForEscalationOperationCompleted
            End If
            ' The argument order RegionIDs, EscalationLevel must match the blocking form, because
            ' both are strings and a swap would not be caught at compile time.
            Me.InvokeAsync("LoadUsersForEscalation", New Object() {RegionIDs, EscalationLevel}, Me.LoadUsersForEscalationOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadUsersForEscalationOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadUsersForEscalationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded whole, so the handler reads the UserProperties array from
                ' the typed arguments instead of casting it here.
                RaiseEvent LoadUsersForEscalationCompleted(Me, New LoadUsersForEscalationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DirectoryName is passed to the server unchanged. The Boolean reports the server's
        ''' outcome, and nothing is created on the client machine.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateDirectory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateDirectory(ByVal DirectoryName As String) As Boolean
            Dim results() As Object = Me.Invoke("CreateDirectory", New Object() {DirectoryName})
            ' A Nothing reply converts to False, which looks the same as the server reporting that
            ' the directory was not created.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CreateDirectoryAsync(ByVal DirectoryName As String)
            ' Forwards with a Nothing user state.
            Me.CreateDirectoryAsync(DirectoryName, Nothing)
        End Sub
        
        Public Overloads Sub CreateDirectoryAsync(ByVal DirectoryName As String, ByVal userState As Object)
            If (Me.CreateDirectoryOperationCompleted Is Nothing) Then
                Me.CreateDirectoryOperationCompleted = AddressOf Me.OnCreateDirectoryOperationCompleted
            End If
            ' The name is wrapped in a one-element argument array. Like every async call here, it
            ' returns before the server has acted.
            Me.InvokeAsync("CreateDirectory", New Object() {DirectoryName}, Me.CreateDirectoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateDirectoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateDirectoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the Boolean outcome through the typed arguments, and must check
                ' Error first because a failed call has no meaningful result.
                RaiseEvent CreateDirectoryCompleted(Me, New CreateDirectoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' FileName is sent as given, and the message comes back as one String, so the whole text
        ''' is held in memory at once.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMessage(ByVal FileName As String) As String
            Dim results() As Object = Me.Invoke("GetMessage", New Object() {FileName})
            ' A Nothing element casts to Nothing rather than an empty string, so callers should
            ' test for both.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetMessageAsync(ByVal FileName As String)
            ' Forwards with a Nothing user state.
            Me.GetMessageAsync(FileName, Nothing)
        End Sub
        
        Public Overloads Sub GetMessageAsync(ByVal FileName As String, ByVal userState As Object)
            If (Me.GetMessageOperationCompleted Is Nothing) Then
                Me.GetMessageOperationCompleted = AddressOf Me.OnGetMessageOperationCompleted
            End If
            ' One-element argument array. The reply is delivered through GetMessageCompleted, not
            ' through a return value.
            Me.InvokeAsync("GetMessage", New Object() {FileName}, Me.GetMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMessageOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMessageCompleted(Me, New GetMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument and result types as GetMessage but a different SOAP action, so the two are
        ''' separate server operations with separate callback fields and events.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMessageFromOldHelpDesk", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMessageFromOldHelpDesk(ByVal FileName As String) As String
            Dim results() As Object = Me.Invoke("GetMessageFromOldHelpDesk", New Object() {FileName})
            ' Element 0 is cast to String exactly as in GetMessage.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetMessageFromOldHelpDeskAsync(ByVal FileName As String)
            Me.GetMessageFromOldHelpDeskAsync(FileName, Nothing)
        End Sub
        
        Public Overloads Sub GetMessageFromOldHelpDeskAsync(ByVal FileName As String, ByVal userState As Object)
            ' This operation keeps its own cached callback, so a GetMessage completion can never
            ' be reported as this one.
            If (Me.GetMessageFromOldHelpDeskOperationCompleted Is Nothing) Then
                Me.GetMessageFromOldHelpDeskOperationCompleted = AddressOf Me.OnGetMessageFromOldHelpDeskOperationCompleted
            End If
            Me.InvokeAsync("GetMessageFromOldHelpDesk", New Object() {FileName}, Me.GetMessageFromOldHelpDeskOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMessageFromOldHelpDeskOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMessageFromOldHelpDeskCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached. Otherwise the returned text and any
                ' error are discarded.
                RaiseEvent GetMessageFromOldHelpDeskCompleted(Me, New GetMessageFromOldHelpDeskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The RegionProperties object is serialized by value into the request. Only the Boolean
        ''' comes back, so any values the server assigns are not copied into objRegionProperty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddRegion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddRegion(ByVal objRegionProperty As RegionProperties) As Boolean
            Dim results() As Object = Me.Invoke("AddRegion", New Object() {objRegionProperty})
            ' A Nothing element converts to False, the same value as a rejected add.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub AddRegionAsync(ByVal objRegionProperty As RegionProperties)
            Me.AddRegionAsync(objRegionProperty, Nothing)
        End Sub
        
        Public Overloads Sub AddRegionAsync(ByVal objRegionProperty As RegionProperties, ByVal userState As Object)
            If (Me.AddRegionOperationCompleted Is Nothing) Then
                Me.AddRegionOperationCompleted = AddressOf Me.OnAddRegionOperationCompleted
            End If
            ' The region object is sent as the single argument. Because the call is asynchronous,
            ' the caller gets control back before the server has stored anything.
            Me.InvokeAsync("AddRegion", New Object() {objRegionProperty}, Me.AddRegionOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddRegionOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddRegionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddRegionCompleted(Me, New AddRegionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument and result shape as AddRegion but a different SOAP action, so confusing
        ''' the two still compiles and sends a well-formed request to the wrong operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditRegion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditRegion(ByVal objRegionProperty As RegionProperties) As Boolean
            Dim results() As Object = Me.Invoke("EditRegion", New Object() {objRegionProperty})
            ' As with AddRegion, only the Boolean outcome is returned.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub EditRegionAsync(ByVal objRegionProperty As RegionProperties)
            Me.EditRegionAsync(objRegionProperty, Nothing)
        End Sub
        
        Public Overloads Sub EditRegionAsync(ByVal objRegionProperty As RegionProperties, ByVal userState As Object)
            If (Me.EditRegionOperationCompleted Is Nothing) Then
                Me.EditRegionOperationCompleted = AddressOf Me.OnEditRegionOperationCompleted
            End If
            ' The cached EditRegion callback keeps this completion separate from
            ' AddRegionCompleted, even though the two operations have the same argument shape.
            Me.InvokeAsync("EditRegion", New Object() {objRegionProperty}, Me.EditRegionOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditRegionOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditRegionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EditRegionCompleted(Me, New EditRegionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared as Sub, so the server returns no result and success shows only as the absence
        ''' of an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteRegion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteRegion(ByVal RegionID As String)
            ' The array returned by Invoke is ignored because this operation has no return value
            ' or ByRef parameters.
            Me.Invoke("DeleteRegion", New Object() {RegionID})
        End Sub
        
        Public Overloads Sub DeleteRegionAsync(ByVal RegionID As String)
            Me.DeleteRegionAsync(RegionID, Nothing)
        End Sub
        
        Public Overloads Sub DeleteRegionAsync(ByVal RegionID As String, ByVal userState As Object)
            If (Me.DeleteRegionOperationCompleted Is Nothing) Then
                Me.DeleteRegionOperationCompleted = AddressOf Me.OnDeleteRegionOperationCompleted
            End If
            ' The caller learns whether the deletion failed only from Error in the
            ' DeleteRegionCompleted arguments.
            Me.InvokeAsync("DeleteRegion", New Object() {RegionID}, Me.DeleteRegionOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteRegionOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteRegionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs are used because there is no result to carry.
                RaiseEvent DeleteRegionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ActiveValue is a String, not a Boolean, so its text is sent exactly as given.
        ''' LoadRegions, by contrast, takes its flags as Booleans.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateRegion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateRegion(ByVal RegionID As String, ByVal ActiveValue As String)
            ' The two strings are sent in the order RegionID then ActiveValue, matched to
            ' parameters by position.
            Me.Invoke("ActivateDeactivateRegion", New Object() {RegionID, ActiveValue})
        End Sub
        
        Public Overloads Sub ActivateDeactivateRegionAsync(ByVal RegionID As String, ByVal ActiveValue As String)
            Me.ActivateDeactivateRegionAsync(RegionID, ActiveValue, Nothing)
        End Sub
        
        Public Overloads Sub ActivateDeactivateRegionAsync(ByVal RegionID As String, ByVal ActiveValue As String, ByVal userState As Object)
            If (Me.ActivateDeactivateRegionOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateRegionOperationCompleted = AddressOf Me.OnActivateDeactivateRegionOperationCompleted
            End If
            ' The same two-element array order as the blocking form must be kept.
            Me.InvokeAsync("ActivateDeactivateRegion", New Object() {RegionID, ActiveValue}, Me.ActivateDeactivateRegionOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivateDeactivateRegionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateDeactivateRegionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no result, only error, cancellation and user state reach the handler.
                RaiseEvent ActivateDeactivateRegionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both flags are Booleans sent in the order ActiveStatusRequired then IsActive. Swapping
        ''' them in the argument array would send each value under the other's element name without
        ''' any compile error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadRegions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadRegions(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean) As RegionProperties()
            Dim results() As Object = Me.Invoke("LoadRegions", New Object() {ActiveStatusRequired, IsActive})
            ' The cast needs a RegionProperties array. A Nothing element returns Nothing instead
            ' of an empty array.
            Return CType(results(0),RegionProperties())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub LoadRegionsAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean)
            Me.LoadRegionsAsync(ActiveStatusRequired, IsActive, Nothing)
        End Sub
        
        Public Overloads Sub LoadRegionsAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean, ByVal userState As Object)
            If (Me.LoadRegionsOperationCompleted Is Nothing) Then
                Me.LoadRegionsOperationCompleted = AddressOf Me.OnLoadRegionsOperationCompleted
            End If
            ' Booleans are boxed into the Object array and serialized as XML booleans in the same
            ' positional order.
            Me.InvokeAsync("LoadRegions", New Object() {ActiveStatusRequired, IsActive}, Me.LoadRegionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadRegionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadRegionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler reads the region array from the typed arguments, which receive the
                ' raw Results.
                RaiseEvent LoadRegionsCompleted(Me, New LoadRegionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The arguments are a UserProperties object and two Boolean flags, sent in declaration
        ''' order as three elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadRegionsByRegionID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadRegionsByRegionID(ByVal objUserProperty As UserProperties, ByVal AllRegions As Boolean, ByVal IsUserActive As Boolean) As RegionProperties()
            Dim results() As Object = Me.Invoke("LoadRegionsByRegionID", New Object() {objUserProperty, AllRegions, IsUserActive})
            ' Returns a RegionProperties array, or Nothing if element 0 is Nothing.
            Return CType(results(0),RegionProperties())
        End Function
        
        Public Overloads Sub LoadRegionsByRegionIDAsync(ByVal objUserProperty As UserProperties, ByVal AllRegions As Boolean, ByVal IsUserActive As Boolean)
            ' Forwards with a Nothing user state.
            Me.LoadRegionsByRegionIDAsync(objUserProperty, AllRegions, IsUserActive, Nothing)
        End Sub
        
        Public Overloads Sub LoadRegionsByRegionIDAsync(ByVal objUserProperty As UserProperties, ByVal AllRegions As Boolean, ByVal IsUserActive As Boolean, ByVal userState As Object)
            If (Me.LoadRegionsByRegionIDOperationCompleted Is Nothing) Then
                Me.LoadRegionsByRegionIDOperationCompleted = AddressOf Me.OnLoadRegionsByRegionIDOperationCompleted
            End If
            ' The three-element array keeps the order objUserProperty, AllRegions, IsUserActive.
            ' The two Booleans could be swapped without a compile error.
            Me.InvokeAsync("LoadRegionsByRegionID", New Object() {objUserProperty, AllRegions, IsUserActive}, Me.LoadRegionsByRegionIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadRegionsByRegionIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadRegionsByRegionIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadRegionsByRegionIDCompleted(Me, New LoadRegionsByRegionIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the server's Boolean. As with the other Boolean operations, a Nothing element
        ''' converts to False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsRegionUsed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsRegionUsed(ByVal RegionID As String) As Boolean
            ' The region key is sent as a string in a one-element argument array.
            Dim results() As Object = Me.Invoke("IsRegionUsed", New Object() {RegionID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsRegionUsedAsync(ByVal RegionID As String)
            ' Forwards with a Nothing user state.
            Me.IsRegionUsedAsync(RegionID, Nothing)
        End Sub
        
        Public Overloads Sub IsRegionUsedAsync(ByVal RegionID As String, ByVal userState As Object)
            ' Caches the callback on the first async call, the same as every other operation.
            If (Me.IsRegionUsedOperationCompleted Is Nothing) Then
                Me.IsRegionUsedOperationCompleted = AddressOf Me.OnIsRegionUsedOperationCompleted
            End If
            ' Starts the call and returns at once. The cached callback handles the reply later.
            Me.InvokeAsync("IsRegionUsed", New Object() {RegionID}, Me.IsRegionUsedOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
