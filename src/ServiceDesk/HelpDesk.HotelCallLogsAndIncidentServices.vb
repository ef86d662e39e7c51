' Client-side SOAP proxy calls for a help-desk web service covering support categories, hotel call
' logs and incident services, all built on the base SoapHttpClientProtocol. A blocking method
' packs its parameters, in declared order, into an Object array for Invoke and, when the operation
' has a result, casts entry 0 of the reply. Async overloads lazily create a per-operation callback
' delegate, start InvokeAsync with it, and later convert the InvokeCompletedEventArgs into the
' matching Completed event. The operation-name strings must equal the names of the methods
' carrying SoapDocumentMethodAttribute, because the base class looks up serialization metadata by
' that name.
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
        Public Overloads Sub LoadSupportCategoryName_ALDADEXAsync(ByVal SupportCategoryID As Integer, ByVal OnlyActiveSupportCategories As Boolean, ByVal userState As Object)
            ' The callback delegate is created on the first async call and kept in the field, so
            ' later calls reuse one instance instead of allocating a new delegate per request.
            ' Every async call of this operation completes through
            ' OnLoadSupportCategoryName_ALDADEXOperationCompleted, whoever started it.
            If (Me.LoadSupportCategoryName_ALDADEXOperationCompleted Is Nothing) Then
                Me.LoadSupportCategoryName_ALDADEXOperationCompleted = AddressOf Me.OnLoadSupportCategoryName_ALDADEXOperationCompleted
            End If
            ' InvokeAsync returns at once and the reply arrives later on the callback. The
            ' arguments are packed with SupportCategoryID first; because the array is typed
            ' Object, swapping them would still compile. userState identifies this call for
            ' CancelAsync, and starting another call while one with the same non-null userState is
            ' still pending makes InvokeAsync throw.
            Me.InvokeAsync("LoadSupportCategoryName_ALDADEX", New Object() {SupportCategoryID, OnlyActiveSupportCategories}, Me.LoadSupportCategoryName_ALDADEXOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadSupportCategoryName_ALDADEXOperationCompleted(ByVal arg As Object)
            ' Nothing is reported when no handler is attached at completion time, including a
            ' server fault in Error. Subscribe to LoadSupportCategoryName_ALDADEXCompleted before
            ' starting the call.
            If (Not (Me.LoadSupportCategoryName_ALDADEXCompletedEvent) Is Nothing) Then
                ' The base class hands the callback a plain Object, so it is cast back to
                ' InvokeCompletedEventArgs to reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on as the whole raw array, leaving the typed event argument
                ' class to read it. UserState is the same object the caller gave to the async
                ' overload, which lets one handler tell concurrent calls apart.
                RaiseEvent LoadSupportCategoryName_ALDADEXCompleted(Me, New LoadSupportCategoryName_ALDADEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadSupportCategories_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadSupportCategories_ALDADEX(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean) As SupportCategoryProperties()
            ' Invoke blocks the calling thread until the service answers. Because the binding is
            ' Wrapped and Literal, each value travels as a child element named after its method
            ' parameter, so renaming ActiveStatusRequired or IsActive changes the XML the service
            ' receives. A SOAP fault from the server surfaces as an exception thrown from this
            ' call.
            Dim results() As Object = Me.Invoke("LoadSupportCategories_ALDADEX", New Object() {ActiveStatusRequired, IsActive})
            ' With a Wrapped response the return value is the first entry of the results array.
            ' CType only casts the array the serializer has already built; it does not convert
            ' element by element.
            Return CType(results(0),SupportCategoryProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadSupportCategories_ALDADEXAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean)
            ' Forwarding Nothing as userState means such a call carries no token of its own for
            ' CancelAsync or for telling completions apart in a handler.
            Me.LoadSupportCategories_ALDADEXAsync(ActiveStatusRequired, IsActive, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadSupportCategories_ALDADEXAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean, ByVal userState As Object)
            If (Me.LoadSupportCategories_ALDADEXOperationCompleted Is Nothing) Then
                Me.LoadSupportCategories_ALDADEXOperationCompleted = AddressOf Me.OnLoadSupportCategories_ALDADEXOperationCompleted
            End If
            ' Follows the same pattern as LoadSupportCategoryName_ALDADEXAsync, and the argument
            ' order must match the synchronous LoadSupportCategories_ALDADEX: ActiveStatusRequired
            ' before IsActive.
            Me.InvokeAsync("LoadSupportCategories_ALDADEX", New Object() {ActiveStatusRequired, IsActive}, Me.LoadSupportCategories_ALDADEXOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadSupportCategories_ALDADEXOperationCompleted(ByVal arg As Object)
            ' The tested name is the backing field that Visual Basic creates for an event by
            ' appending Event to its name, so the event arguments are built only when a handler is
            ' attached.
            If (Not (Me.LoadSupportCategories_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base class posts completion through the context it captured when InvokeAsync
                ' started, so a handler subscribed from a UI thread normally runs back on that
                ' thread.
                RaiseEvent LoadSupportCategories_ALDADEXCompleted(Me, New LoadSupportCategories_ALDADEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsALDADEXSupportCategoryUsed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsALDADEXSupportCategoryUsed(ByVal SupportCategoryID As String) As Boolean
            ' SupportCategoryID is a String in this operation, while LoadSupportCategoryName_ALDADEX
            ' takes it as an Integer, so callers holding a number must convert it first.
            Dim results() As Object = Me.Invoke("IsALDADEXSupportCategoryUsed", New Object() {SupportCategoryID})
            ' CType of Nothing to Boolean yields False in Visual Basic, so if entry 0 were
            ' Nothing, the caller would read it the same as a definite False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsALDADEXSupportCategoryUsedAsync(ByVal SupportCategoryID As String)
            ' Passes Nothing as userState; see the two-argument overload for what that token
            ' controls.
            Me.IsALDADEXSupportCategoryUsedAsync(SupportCategoryID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsALDADEXSupportCategoryUsedAsync(ByVal SupportCategoryID As String, ByVal userState As Object)
            If (Me.IsALDADEXSupportCategoryUsedOperationCompleted Is Nothing) Then
                Me.IsALDADEXSupportCategoryUsedOperationCompleted = AddressOf Me.OnIsALDADEXSupportCategoryUsedOperationCompleted
            End If
            ' The single String goes into a one-element array whose count and order must match the
            ' IsALDADEXSupportCategoryUsed signature, because InvokeAsync serializes it with that
            ' method's metadata.
            Me.InvokeAsync("IsALDADEXSupportCategoryUsed", New Object() {SupportCategoryID}, Me.IsALDADEXSupportCategoryUsedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsALDADEXSupportCategoryUsedOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsALDADEXSupportCategoryUsedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsALDADEXSupportCategoryUsedCompleted(Me, New IsALDADEXSupportCategoryUsedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddHotelCallLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddHotelCallLog(ByVal objHotelCallLogProperty As HotelCallLogSummaryProperties) As HotelCallLogSummaryProperties
            ' The whole HotelCallLogSummaryProperties object is serialized as the request, and a
            ' fresh instance is deserialized from the reply. The returned object is therefore
            ' never the one passed in, so callers who need values the server set must use the
            ' return value.
            Dim results() As Object = Me.Invoke("AddHotelCallLog", New Object() {objHotelCallLogProperty})
            ' results(0) holds the object read back from the reply, cast to the same summary type
            ' that was sent.
            Return CType(results(0),HotelCallLogSummaryProperties)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddHotelCallLogAsync(ByVal objHotelCallLogProperty As HotelCallLogSummaryProperties)
            ' Convenience overload; the call cannot be cancelled or identified by a caller token.
            Me.AddHotelCallLogAsync(objHotelCallLogProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddHotelCallLogAsync(ByVal objHotelCallLogProperty As HotelCallLogSummaryProperties, ByVal userState As Object)
            If (Me.AddHotelCallLogOperationCompleted Is Nothing) Then
                Me.AddHotelCallLogOperationCompleted = AddressOf Me.OnAddHotelCallLogOperationCompleted
            End If
            ' The argument object is serialized only when the request is actually written, so
            ' changing objHotelCallLogProperty after this call and before completion may change
            ' what is sent.
            Me.InvokeAsync("AddHotelCallLog", New Object() {objHotelCallLogProperty}, Me.AddHotelCallLogOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddHotelCallLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddHotelCallLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array goes into AddHotelCallLogCompletedEventArgs, through which
                ' the handler reaches the returned log object.
                RaiseEvent AddHotelCallLogCompleted(Me, New AddHotelCallLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddAllHotelCallLogsIntoSummaryTable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddAllHotelCallLogsIntoSummaryTable()
            ' New Object(-1) {} declares an upper bound of -1, which gives a zero-length array, so
            ' the request is an empty wrapper element with no parameters.
            Me.Invoke("AddAllHotelCallLogsIntoSummaryTable", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddAllHotelCallLogsIntoSummaryTableAsync()
            ' Forwards with Nothing as userState, like the other single-purpose overloads.
            Me.AddAllHotelCallLogsIntoSummaryTableAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddAllHotelCallLogsIntoSummaryTableAsync(ByVal userState As Object)
            If (Me.AddAllHotelCallLogsIntoSummaryTableOperationCompleted Is Nothing) Then
                Me.AddAllHotelCallLogsIntoSummaryTableOperationCompleted = AddressOf Me.OnAddAllHotelCallLogsIntoSummaryTableOperationCompleted
            End If
            ' The same zero-length array is used here. Server work does not block the caller, and
            ' completion, including any fault, is reported only through the Completed event.
            Me.InvokeAsync("AddAllHotelCallLogsIntoSummaryTable", New Object(-1) {}, Me.AddAllHotelCallLogsIntoSummaryTableOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddAllHotelCallLogsIntoSummaryTableOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddAllHotelCallLogsIntoSummaryTableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value there is nothing in Results to expose, so the plain
                ' AsyncCompletedEventArgs carries only Error, Cancelled and UserState. A handler
                ' must inspect Error itself to learn that the server failed.
                RaiseEvent AddAllHotelCallLogsIntoSummaryTableCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CloseHotelCallLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CloseHotelCallLog(ByVal HotelCallLogID As String)
            ' HotelCallLogID is sent as a String here, while LoadHotelCallLogsByFilterFromSummary
            ' takes an Integer of the same name, so numeric IDs must be converted before calling.
            ' Nothing is returned; success is only the absence of an exception.
            Me.Invoke("CloseHotelCallLog", New Object() {HotelCallLogID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CloseHotelCallLogAsync(ByVal HotelCallLogID As String)
            Me.CloseHotelCallLogAsync(HotelCallLogID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CloseHotelCallLogAsync(ByVal HotelCallLogID As String, ByVal userState As Object)
            If (Me.CloseHotelCallLogOperationCompleted Is Nothing) Then
                Me.CloseHotelCallLogOperationCompleted = AddressOf Me.OnCloseHotelCallLogOperationCompleted
            End If
            ' Several close requests can run at once only if each has a distinct userState or
            ' Nothing, because a pending non-null userState cannot be reused.
            Me.InvokeAsync("CloseHotelCallLog", New Object() {HotelCallLogID}, Me.CloseHotelCallLogOperationCompleted, userState)
        End Sub
        
        Private Sub OnCloseHotelCallLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.CloseHotelCallLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion is reported through plain AsyncCompletedEventArgs, as for
                ' AddAllHotelCallLogsIntoSummaryTable.
                RaiseEvent CloseHotelCallLogCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadHotelCallLogsFromSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadHotelCallLogsFromSummary(ByVal OpenOrClosedRequired As Boolean, ByVal IsOpenHotelCallLogs As Boolean, ByVal ClientID As Integer, ByVal RegionID As Integer) As HotelCallLogSummaryProperties()
            ' The four values go out in the order OpenOrClosedRequired, IsOpenHotelCallLogs,
            ' ClientID, RegionID. For example, arguments (True, False, 5, 2) become the array
            ' {True, False, 5, 2}, and each entry is written as the element named after its
            ' parameter. Because the array is typed Object, swapping ClientID and RegionID inside
            ' it would still compile.
            Dim results() As Object = Me.Invoke("LoadHotelCallLogsFromSummary", New Object() {OpenOrClosedRequired, IsOpenHotelCallLogs, ClientID, RegionID})
            ' The reply is cast to an array of HotelCallLogSummaryProperties, the same type
            ' AddHotelCallLog sends and returns.
            Return CType(results(0),HotelCallLogSummaryProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadHotelCallLogsFromSummaryAsync(ByVal OpenOrClosedRequired As Boolean, ByVal IsOpenHotelCallLogs As Boolean, ByVal ClientID As Integer, ByVal RegionID As Integer)
            Me.LoadHotelCallLogsFromSummaryAsync(OpenOrClosedRequired, IsOpenHotelCallLogs, ClientID, RegionID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadHotelCallLogsFromSummaryAsync(ByVal OpenOrClosedRequired As Boolean, ByVal IsOpenHotelCallLogs As Boolean, ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal userState As Object)
            If (Me.LoadHotelCallLogsFromSummaryOperationCompleted Is Nothing) Then
                Me.LoadHotelCallLogsFromSummaryOperationCompleted = AddressOf Me.OnLoadHotelCallLogsFromSummaryOperationCompleted
            End If
            ' This array must list the same four values in the same order as the synchronous
            ' method, since both are serialized against the attributed method's parameters.
            Me.InvokeAsync("LoadHotelCallLogsFromSummary", New Object() {OpenOrClosedRequired, IsOpenHotelCallLogs, ClientID, RegionID}, Me.LoadHotelCallLogsFromSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadHotelCallLogsFromSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadHotelCallLogsFromSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed argument class receives the raw Results array, from which the handler
                ' reads the loaded summary array.
                RaiseEvent LoadHotelCallLogsFromSummaryCompleted(Me, New LoadHotelCallLogsFromSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateHotelCallLogDescription", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateHotelCallLogDescription(ByVal HotelCallLogID As String, ByVal FileName As String)
            ' Both values are sent as Strings in the order HotelCallLogID, FileName. No result
            ' comes back, so only an exception signals failure.
            Me.Invoke("UpdateHotelCallLogDescription", New Object() {HotelCallLogID, FileName})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateHotelCallLogDescriptionAsync(ByVal HotelCallLogID As String, ByVal FileName As String)
            Me.UpdateHotelCallLogDescriptionAsync(HotelCallLogID, FileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateHotelCallLogDescriptionAsync(ByVal HotelCallLogID As String, ByVal FileName As String, ByVal userState As Object)
            If (Me.UpdateHotelCallLogDescriptionOperationCompleted Is Nothing) Then
                Me.UpdateHotelCallLogDescriptionOperationCompleted = AddressOf Me.OnUpdateHotelCallLogDescriptionOperationCompleted
            End If
            ' The completion event for this operation carries no confirmation beyond Error being
            ' Nothing.
            Me.InvokeAsync("UpdateHotelCallLogDescription", New Object() {HotelCallLogID, FileName}, Me.UpdateHotelCallLogDescriptionOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateHotelCallLogDescriptionOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateHotelCallLogDescriptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateHotelCallLogDescriptionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateHotelCallLogWorkDone", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateHotelCallLogWorkDone(ByVal HotelCallLogID As String, ByVal FileName As String, ByVal Status As String, ByVal TimeTaken As String)
            ' All four values, including Status and TimeTaken, travel as Strings, so the client
            ' performs no check of their format or content before sending.
            Me.Invoke("UpdateHotelCallLogWorkDone", New Object() {HotelCallLogID, FileName, Status, TimeTaken})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateHotelCallLogWorkDoneAsync(ByVal HotelCallLogID As String, ByVal FileName As String, ByVal Status As String, ByVal TimeTaken As String)
            Me.UpdateHotelCallLogWorkDoneAsync(HotelCallLogID, FileName, Status, TimeTaken, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateHotelCallLogWorkDoneAsync(ByVal HotelCallLogID As String, ByVal FileName As String, ByVal Status As String, ByVal TimeTaken As String, ByVal userState As Object)
            If (Me.UpdateHotelCallLogWorkDoneOperationCompleted Is Nothing) Then
                Me.UpdateHotelCallLogWorkDoneOperationCompleted = AddressOf Me.OnUpdateHotelCallLogWorkDoneOperationCompleted
            End If
            ' Argument order must stay HotelCallLogID, FileName, Status, TimeTaken. Because all
            ' four are Strings, a swap would compile and be sent without any client-side error.
            Me.InvokeAsync("UpdateHotelCallLogWorkDone", New Object() {HotelCallLogID, FileName, Status, TimeTaken}, Me.UpdateHotelCallLogWorkDoneOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateHotelCallLogWorkDoneOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateHotelCallLogWorkDoneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler learns of a failed update only by reading Error on the plain
                ' AsyncCompletedEventArgs.
                RaiseEvent UpdateHotelCallLogWorkDoneCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadHotelCallLogsByFilterFromSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadHotelCallLogsByFilterFromSummary(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal HotelCallLogID As Integer, ByVal AllHotelCallLogs As Boolean, ByVal ClosedHotelCallLogs As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer) As HotelCallLogSummaryProperties()
            ' Nine values are sent in declared order, ClientID through LoginUserRegionID. With
            ' seven Integers and two Booleans in one Object array, misordering two Integers would
            ' compile and send the wrong filter silently. HotelCallLogID is an Integer here,
            ' unlike the String used by CloseHotelCallLog and the update operations.
            Dim results() As Object = Me.Invoke("LoadHotelCallLogsByFilterFromSummary", New Object() {ClientID, RegionID, ServiceID, SupportCategoryID, HotelCallLogID, AllHotelCallLogs, ClosedHotelCallLogs, LoginUserClientID, LoginUserRegionID})
            ' Returns the same array type as LoadHotelCallLogsFromSummary, so callers can treat
            ' both results alike.
            Return CType(results(0),HotelCallLogSummaryProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadHotelCallLogsByFilterFromSummaryAsync(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal HotelCallLogID As Integer, ByVal AllHotelCallLogs As Boolean, ByVal ClosedHotelCallLogs As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer)
            Me.LoadHotelCallLogsByFilterFromSummaryAsync(ClientID, RegionID, ServiceID, SupportCategoryID, HotelCallLogID, AllHotelCallLogs, ClosedHotelCallLogs, LoginUserClientID, LoginUserRegionID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadHotelCallLogsByFilterFromSummaryAsync(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal HotelCallLogID As Integer, ByVal AllHotelCallLogs As Boolean, ByVal ClosedHotelCallLogs As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer, ByVal userState As Object)
            If (Me.LoadHotelCallLogsByFilterFromSummaryOperationCompleted Is Nothing) Then
                Me.LoadHotelCallLogsByFilterFromSummaryOperationCompleted = AddressOf Me.OnLoadHotelCallLogsByFilterFromSummaryOperationCompleted
            End If
            ' The nine-value list is repeated from the synchronous form; keep both arrays in step
            ' when the signature changes, since each is matched against the attributed method's
            ' parameters.
            Me.InvokeAsync("LoadHotelCallLogsByFilterFromSummary", New Object() {ClientID, RegionID, ServiceID, SupportCategoryID, HotelCallLogID, AllHotelCallLogs, ClosedHotelCallLogs, LoginUserClientID, LoginUserRegionID}, Me.LoadHotelCallLogsByFilterFromSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadHotelCallLogsByFilterFromSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadHotelCallLogsByFilterFromSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadHotelCallLogsByFilterFromSummaryCompleted(Me, New LoadHotelCallLogsByFilterFromSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddIncidentService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddIncidentService(ByVal objServiceProperty As ServiceProperties) As String
            ' The ServiceProperties object is serialized as the request, and the reply is read as
            ' a String rather than as a stored object.
            Dim results() As Object = Me.Invoke("AddIncidentService", New Object() {objServiceProperty})
            ' CType leaves a Nothing String as Nothing, so an absent value reaches the caller as
            ' Nothing, not as an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddIncidentServiceAsync(ByVal objServiceProperty As ServiceProperties)
            Me.AddIncidentServiceAsync(objServiceProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddIncidentServiceAsync(ByVal objServiceProperty As ServiceProperties, ByVal userState As Object)
            If (Me.AddIncidentServiceOperationCompleted Is Nothing) Then
                Me.AddIncidentServiceOperationCompleted = AddressOf Me.OnAddIncidentServiceOperationCompleted
            End If
            ' The callback field is shared by all AddIncidentService async calls on this instance,
            ' and concurrent calls are told apart only by userState.
            Me.InvokeAsync("AddIncidentService", New Object() {objServiceProperty}, Me.AddIncidentServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddIncidentServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddIncidentServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddIncidentServiceCompleted(Me, New AddIncidentServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditIncidentService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditIncidentService(ByVal ServiceCodeAsKey As String, ByVal objServiceProperty As ServiceProperties) As Boolean
            ' ServiceCodeAsKey is sent as its own element ahead of objServiceProperty, and the
            ' array order must match this method's parameter order.
            Dim results() As Object = Me.Invoke("EditIncidentService", New Object() {ServiceCodeAsKey, objServiceProperty})
            ' A Nothing result would convert to False through CType, so an absent value cannot be
            ' told apart from a False one.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EditIncidentServiceAsync(ByVal ServiceCodeAsKey As String, ByVal objServiceProperty As ServiceProperties)
            Me.EditIncidentServiceAsync(ServiceCodeAsKey, objServiceProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EditIncidentServiceAsync(ByVal ServiceCodeAsKey As String, ByVal objServiceProperty As ServiceProperties, ByVal userState As Object)
            If (Me.EditIncidentServiceOperationCompleted Is Nothing) Then
                Me.EditIncidentServiceOperationCompleted = AddressOf Me.OnEditIncidentServiceOperationCompleted
            End If
            ' Both arguments are packed in the same order as in EditIncidentService, with the
            ' String key first.
            Me.InvokeAsync("EditIncidentService", New Object() {ServiceCodeAsKey, objServiceProperty}, Me.EditIncidentServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditIncidentServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditIncidentServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EditIncidentServiceCompleted(Me, New EditIncidentServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteIncidentService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteIncidentService(ByVal ServiceCode As String)
            ' Only ServiceCode is sent and nothing is returned, so a failed delete is reported
            ' only by the exception Invoke throws on a SOAP fault.
            Me.Invoke("DeleteIncidentService", New Object() {ServiceCode})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteIncidentServiceAsync(ByVal ServiceCode As String)
            Me.DeleteIncidentServiceAsync(ServiceCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteIncidentServiceAsync(ByVal ServiceCode As String, ByVal userState As Object)
            If (Me.DeleteIncidentServiceOperationCompleted Is Nothing) Then
                Me.DeleteIncidentServiceOperationCompleted = AddressOf Me.OnDeleteIncidentServiceOperationCompleted
            End If
            ' The delete starts without blocking, and its outcome is known only when the Completed
            ' event fires.
            Me.InvokeAsync("DeleteIncidentService", New Object() {ServiceCode}, Me.DeleteIncidentServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteIncidentServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteIncidentServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' AsyncCompletedEventArgs has no result, so handlers must read Error to learn
                ' whether the delete failed.
                RaiseEvent DeleteIncidentServiceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateIncidentService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateIncidentService(ByVal ServiceCode As String, ByVal ActiveValue As String)
            ' ActiveValue is passed as a String rather than a Boolean, so the client does not
            ' check its content. This call runs synchronously and blocks the calling thread until
            ' the service replies or faults.
            Me.Invoke("ActivateDeactivateIncidentService", New Object() {ServiceCode, ActiveValue})
        End Sub
        
    End Class
    
End Namespace
