' Wraps a set of remote SOAP operations of the help desk web service so client code can call them
' like local methods: uploading ticket, call log, incident and hotel call log files with their
' attachments, asking the server to open a file, and fetching path, prefix, folder-name and
' date-difference strings. Each operation has a synchronous method that sends the request through
' the inherited Invoke and returns the first reply value. Two Async overloads start the same
' request through InvokeAsync and return at once. The longer overload lazily stores a completion
' delegate in a per-operation field, and that private callback turns the base class's
' InvokeCompletedEventArgs into an operation-specific event.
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
        ''' Completion callback for the UploadTicket operation. The base class calls it when the
        ''' asynchronous request finishes, fails or is cancelled, and passes an
        ''' InvokeCompletedEventArgs boxed as Object.
        ''' </summary>
        Private Sub OnUploadTicketOperationCompleted(ByVal arg As Object)
            ' Visual Basic keeps an event's handlers in the hidden UploadTicketCompletedEvent
            ' field, which is Nothing while no handler is attached. With no subscriber, the cast
            ' and the args allocation are skipped and the reply is dropped.
            If (Not (Me.UploadTicketCompletedEvent) Is Nothing) Then
                ' The parameter is typed Object only to fit the callback delegate's signature. The
                ' cast recovers Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are forwarded unchanged. A failed request therefore reaches
                ' handlers through Error instead of as a thrown exception, and the handler gets
                ' back the same userState object the caller supplied.
                RaiseEvent UploadTicketCompleted(Me, New UploadTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' These attribute values decide the wire format, so they must match the service's
        ''' description or the server will not recognise the request. Document/literal wrapped style
        ''' puts the parameters inside a wrapper element named after the operation, in the request
        ''' namespace, and reads the reply from a wrapper in the response namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadTicketAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadTicketAttachments(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal f() As Byte, ByVal fileName As String, ByVal uri As String) As String
            ' Invoke finds this method by the name string, so the string must equal the method's
            ' own name. It matches the array to the declared parameters by position, posts the
            ' request and blocks until the reply arrives. A SOAP fault or transport failure is
            ' thrown here as an exception. The byte array travels as base64 text, which turns
            ' every 3 bytes into 4 characters, so a 30 000-byte file is sent as 40 000 characters.
            Dim results() As Object = Me.Invoke("UploadTicketAttachments", New Object() {f, fileName, uri})
            ' The reply's return value is element 0 of the results array. Under Option Strict Off
            ' this CType is a late-bound conversion, and a reply that carries no value yields
            ' Nothing rather than an error.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as user state. Handlers of several overlapping calls
        ''' started this way therefore cannot tell from UserState which call finished.
        ''' </summary>
        Public Overloads Sub UploadTicketAttachmentsAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String)
            Me.UploadTicketAttachmentsAsync(f, fileName, uri, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is not sent to the server. It is handed back unchanged in the completion args,
        ''' so callers can use it to match replies to overlapping requests.
        ''' </summary>
        Public Overloads Sub UploadTicketAttachmentsAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and kept in this field. Later
            ' calls reuse the same instance instead of allocating a new delegate each time.
            If (Me.UploadTicketAttachmentsOperationCompleted Is Nothing) Then
                Me.UploadTicketAttachmentsOperationCompleted = AddressOf Me.OnUploadTicketAttachmentsOperationCompleted
            End If
            ' InvokeAsync returns without waiting, and the outcome arrives later through
            ' OnUploadTicketAttachmentsOperationCompleted. The name string must still equal the
            ' synchronous method's name, because the base class reads that method's SOAP attribute
            ' to build the message.
            Me.InvokeAsync("UploadTicketAttachments", New Object() {f, fileName, uri}, Me.UploadTicketAttachmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an UploadTicketAttachments request completes, and converts the raw completion
        ''' data into the typed event args for that operation.
        ''' </summary>
        Private Sub OnUploadTicketAttachmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UploadTicketAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is passed whole to the args constructor. Errors and
                ' cancellation reach the handler as values, not as exceptions.
                RaiseEvent UploadTicketAttachmentsCompleted(Me, New UploadTicketAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same message shape as the attachment upload above: a byte array plus two
        ''' strings, wrapped and literal. Only the SOAP action and the operation name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadCallLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadCallLog(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal f() As Byte, ByVal fileName As String, ByVal uri As String) As String
            ' The array order f, fileName, uri must follow the parameter order declared on this
            ' method. Swapping two string parameters in the signature without changing this array
            ' would send each value under the wrong element.
            Dim results() As Object = Me.Invoke("UploadCallLog", New Object() {f, fileName, uri})
            ' The server's string reply is passed straight back to the caller. The client does not
            ' check or interpret it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short overload that forwards to the four-argument version with no user state.
        ''' </summary>
        Public Overloads Sub UploadCallLogAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String)
            Me.UploadCallLogAsync(f, fileName, uri, Nothing)
        End Sub
        
        ''' <summary>
        ''' Can be called again before an earlier call finishes. Each call starts its own request,
        ''' and every completion goes through the shared callback in the field.
        ''' </summary>
        Public Overloads Sub UploadCallLogAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String, ByVal userState As Object)
            ' The check leaves the delegate in place once it is set, so each UploadCallLog
            ' completion goes through OnUploadCallLogOperationCompleted.
            If (Me.UploadCallLogOperationCompleted Is Nothing) Then
                Me.UploadCallLogOperationCompleted = AddressOf Me.OnUploadCallLogOperationCompleted
            End If
            ' Same name rule as the synchronous call: InvokeAsync needs the string to match
            ' UploadCallLog so it can find the method's SOAP metadata.
            Me.InvokeAsync("UploadCallLog", New Object() {f, fileName, uri}, Me.UploadCallLogOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for UploadCallLog. When no handler is attached, the reply, including any
        ''' error, is dropped without notice.
        ''' </summary>
        Private Sub OnUploadCallLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.UploadCallLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UploadCallLogCompleted(Me, New UploadCallLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another byte-array upload with the same wrapped, literal binding. The file bytes are
        ''' base64-encoded inside the request body, so large files grow the message by about a
        ''' third.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadCallLogAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadCallLogAttachments(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal f() As Byte, ByVal fileName As String, ByVal uri As String) As String
            ' Invoke blocks the calling thread for the whole upload and reply. A user interface
            ' should use the Async overload to stay responsive.
            Dim results() As Object = Me.Invoke("UploadCallLogAttachments", New Object() {f, fileName, uri})
            ' Returns whatever string the service reports for the upload. If the reply holds no
            ' value, the method returns Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub UploadCallLogAttachmentsAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String)
            Me.UploadCallLogAttachmentsAsync(f, fileName, uri, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call-log attachment upload in the background. The byte array is handed to the
        ''' base class, and the call returns before the upload ends.
        ''' </summary>
        Public Overloads Sub UploadCallLogAttachmentsAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String, ByVal userState As Object)
            ' Creates the completion delegate once and then reuses it from the field.
            If (Me.UploadCallLogAttachmentsOperationCompleted Is Nothing) Then
                Me.UploadCallLogAttachmentsOperationCompleted = AddressOf Me.OnUploadCallLogAttachmentsOperationCompleted
            End If
            Me.InvokeAsync("UploadCallLogAttachments", New Object() {f, fileName, uri}, Me.UploadCallLogAttachmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base-class completion data into UploadCallLogAttachmentsCompletedEventArgs
        ''' and raises the event, but only when at least one handler is attached.
        ''' </summary>
        Private Sub OnUploadCallLogAttachmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UploadCallLogAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UploadCallLogAttachmentsCompleted(Me, New UploadCallLogAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Incident upload with the same three-part payload as the other uploads: the file bytes, a
        ''' file name and a uri string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadIncident", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadIncident(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal f() As Byte, ByVal fileName As String, ByVal uri As String) As String
            ' Parameters are serialized in array order against the method signature, and the
            ' operation name string selects the SOAP attribute above.
            Dim results() As Object = Me.Invoke("UploadIncident", New Object() {f, fileName, uri})
            ' Only the first reply element is read, because this operation declares a single
            ' string return value.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub UploadIncidentAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String)
            Me.UploadIncidentAsync(f, fileName, uri, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of UploadIncident. The userState comes back in the completion args,
        ''' and it is never sent to the server.
        ''' </summary>
        Public Overloads Sub UploadIncidentAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String, ByVal userState As Object)
            If (Me.UploadIncidentOperationCompleted Is Nothing) Then
                Me.UploadIncidentOperationCompleted = AddressOf Me.OnUploadIncidentOperationCompleted
            End If
            ' The completion delegate stored in UploadIncidentOperationCompleted receives the
            ' outcome of this request.
            Me.InvokeAsync("UploadIncident", New Object() {f, fileName, uri}, Me.UploadIncidentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after an UploadIncident request ends, and forwards results, error, cancellation
        ''' flag and user state to subscribers.
        ''' </summary>
        Private Sub OnUploadIncidentOperationCompleted(ByVal arg As Object)
            If (Not (Me.UploadIncidentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UploadIncidentCompleted(Me, New UploadIncidentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action, the Invoke name string and the method name all use the spelling
        ''' UploadInicidentAttachments. They must stay identical to one another and to the service's
        ''' operation name, or the request will not match.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadInicidentAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadInicidentAttachments(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal f() As Byte, ByVal fileName As String, ByVal uri As String) As String
            ' The name string here must match the method name letter for letter, including its
            ' spelling.
            Dim results() As Object = Me.Invoke("UploadInicidentAttachments", New Object() {f, fileName, uri})
            ' The string reply is returned as-is; a missing value becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub UploadInicidentAttachmentsAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String)
            Me.UploadInicidentAttachmentsAsync(f, fileName, uri, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the UploadInicidentAttachments request asynchronously, using the same lazily
        ''' created delegate pattern as the other operations.
        ''' </summary>
        Public Overloads Sub UploadInicidentAttachmentsAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String, ByVal userState As Object)
            If (Me.UploadInicidentAttachmentsOperationCompleted Is Nothing) Then
                Me.UploadInicidentAttachmentsOperationCompleted = AddressOf Me.OnUploadInicidentAttachmentsOperationCompleted
            End If
            ' InvokeAsync uses the operation name to reach the synchronous method's SOAP metadata,
            ' so the spelling must match here too.
            Me.InvokeAsync("UploadInicidentAttachments", New Object() {f, fileName, uri}, Me.UploadInicidentAttachmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for UploadInicidentAttachments; it raises
        ''' UploadInicidentAttachmentsCompleted only when a handler exists.
        ''' </summary>
        Private Sub OnUploadInicidentAttachmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UploadInicidentAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UploadInicidentAttachmentsCompleted(Me, New UploadInicidentAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Hotel call log upload using the same binding style and payload layout as UploadCallLog,
        ''' under its own SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadHotelCallLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadHotelCallLog(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal f() As Byte, ByVal fileName As String, ByVal uri As String) As String
            ' Blocks until the service replies. Faults from the service are thrown to the caller
            ' here.
            Dim results() As Object = Me.Invoke("UploadHotelCallLog", New Object() {f, fileName, uri})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub UploadHotelCallLogAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String)
            Me.UploadHotelCallLogAsync(f, fileName, uri, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns without waiting, and the reply is delivered through
        ''' OnUploadHotelCallLogOperationCompleted.
        ''' </summary>
        Public Overloads Sub UploadHotelCallLogAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String, ByVal userState As Object)
            If (Me.UploadHotelCallLogOperationCompleted Is Nothing) Then
                Me.UploadHotelCallLogOperationCompleted = AddressOf Me.OnUploadHotelCallLogOperationCompleted
            End If
            ' The parameter array repeats the synchronous method's order: file bytes, file name,
            ' uri.
            Me.InvokeAsync("UploadHotelCallLog", New Object() {f, fileName, uri}, Me.UploadHotelCallLogOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion data into UploadHotelCallLogCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnUploadHotelCallLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.UploadHotelCallLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UploadHotelCallLogCompleted(Me, New UploadHotelCallLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here with no return value. The reply carries nothing the client
        ''' needs, but the call still waits for the server's answer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OpenFileFromServer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OpenFileFromServer(ByVal FileName As String)
            ' The results array from Invoke is ignored because nothing is returned. An exception
            ' still surfaces if the service replies with a fault.
            Me.Invoke("OpenFileFromServer", New Object() {FileName})
        End Sub
        
        Public Overloads Sub OpenFileFromServerAsync(ByVal FileName As String)
            Me.OpenFileFromServerAsync(FileName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of OpenFileFromServer, which takes a single string argument.
        ''' </summary>
        Public Overloads Sub OpenFileFromServerAsync(ByVal FileName As String, ByVal userState As Object)
            If (Me.OpenFileFromServerOperationCompleted Is Nothing) Then
                Me.OpenFileFromServerOperationCompleted = AddressOf Me.OnOpenFileFromServerOperationCompleted
            End If
            ' The one-element array carries only the file name string, in the position of the
            ' FileName parameter.
            Me.InvokeAsync("OpenFileFromServer", New Object() {FileName}, Me.OpenFileFromServerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Since the operation returns no data, this callback forwards only error, cancellation and
        ''' user state.
        ''' </summary>
        Private Sub OnOpenFileFromServerOperationCompleted(ByVal arg As Object)
            If (Not (Me.OpenFileFromServerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is used because there is no result to expose.
                ' Handlers learn whether the call succeeded from Error and nothing more.
                RaiseEvent OpenFileFromServerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters, so the request body is just the empty wrapper element for
        ''' DateDifference.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DateDifference", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DateDifference() As String
            ' In Visual Basic, New Object(-1) {} declares an upper bound of -1, giving -1 + 1 = 0
            ' elements. Invoke therefore sends no parameters, which matches the empty signature.
            Dim results() As Object = Me.Invoke("DateDifference", New Object(-1) {})
            ' The string the service computes is returned unchanged; the client does no parsing of
            ' it.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DateDifferenceAsync()
            Me.DateDifferenceAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts DateDifference without blocking, and passes an empty argument array just as the
        ''' synchronous call does.
        ''' </summary>
        Public Overloads Sub DateDifferenceAsync(ByVal userState As Object)
            If (Me.DateDifferenceOperationCompleted Is Nothing) Then
                Me.DateDifferenceOperationCompleted = AddressOf Me.OnDateDifferenceOperationCompleted
            End If
            Me.InvokeAsync("DateDifference", New Object(-1) {}, Me.DateDifferenceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DateDifferenceCompleted with the reply wrapped in its typed args, when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnDateDifferenceOperationCompleted(ByVal arg As Object)
            If (Not (Me.DateDifferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DateDifferenceCompleted(Me, New DateDifferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless query that returns a single string from the service, using the same empty
        ''' wrapper request as DateDifference.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetVirtualPath", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVirtualPath() As String
            ' The zero-length argument array matches the empty parameter list; passing any element
            ' here would not fit the method's signature.
            Dim results() As Object = Me.Invoke("GetVirtualPath", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetVirtualPathAsync()
            Me.GetVirtualPathAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of GetVirtualPath; userState is kept on the client only and returned
        ''' in the completion args.
        ''' </summary>
        Public Overloads Sub GetVirtualPathAsync(ByVal userState As Object)
            If (Me.GetVirtualPathOperationCompleted Is Nothing) Then
                Me.GetVirtualPathOperationCompleted = AddressOf Me.OnGetVirtualPathOperationCompleted
            End If
            Me.InvokeAsync("GetVirtualPath", New Object(-1) {}, Me.GetVirtualPathOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the GetVirtualPath reply to subscribers through GetVirtualPathCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetVirtualPathOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVirtualPathCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVirtualPathCompleted(Me, New GetVirtualPathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another parameterless string query; it differs from GetVirtualPath only in the SOAP
        ''' action and operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPhysicalPath", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPhysicalPath() As String
            ' Blocks until the reply arrives, and returns the first result element as a string.
            Dim results() As Object = Me.Invoke("GetPhysicalPath", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetPhysicalPathAsync()
            Me.GetPhysicalPathAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate for this operation is created once and kept in
        ''' GetPhysicalPathOperationCompleted.
        ''' </summary>
        Public Overloads Sub GetPhysicalPathAsync(ByVal userState As Object)
            If (Me.GetPhysicalPathOperationCompleted Is Nothing) Then
                Me.GetPhysicalPathOperationCompleted = AddressOf Me.OnGetPhysicalPathOperationCompleted
            End If
            Me.InvokeAsync("GetPhysicalPath", New Object(-1) {}, Me.GetPhysicalPathOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback that wraps the GetPhysicalPath reply in its typed args and raises
        ''' the event.
        ''' </summary>
        Private Sub OnGetPhysicalPathOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPhysicalPathCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPhysicalPathCompleted(Me, New GetPhysicalPathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless query whose single string reply is returned to the caller unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGeneralPrefix", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGeneralPrefix() As String
            ' An empty argument array, because GetGeneralPrefix declares no parameters.
            Dim results() As Object = Me.Invoke("GetGeneralPrefix", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetGeneralPrefixAsync()
            Me.GetGeneralPrefixAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Background form of GetGeneralPrefix, with the same lazily created completion delegate
        ''' pattern as the other operations.
        ''' </summary>
        Public Overloads Sub GetGeneralPrefixAsync(ByVal userState As Object)
            If (Me.GetGeneralPrefixOperationCompleted Is Nothing) Then
                Me.GetGeneralPrefixOperationCompleted = AddressOf Me.OnGetGeneralPrefixOperationCompleted
            End If
            Me.InvokeAsync("GetGeneralPrefix", New Object(-1) {}, Me.GetGeneralPrefixOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the GetGeneralPrefix outcome, including any error, to attached handlers.
        ''' </summary>
        Private Sub OnGetGeneralPrefixOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetGeneralPrefixCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetGeneralPrefixCompleted(Me, New GetGeneralPrefixCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless string query mapped to its own SOAP action; its request and reply shapes
        ''' match the other path queries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOldHelpDeskVirtualPath", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOldHelpDeskVirtualPath() As String
            ' The synchronous call blocks until the reply arrives, and faults are thrown as
            ' exceptions.
            Dim results() As Object = Me.Invoke("GetOldHelpDeskVirtualPath", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetOldHelpDeskVirtualPathAsync()
            Me.GetOldHelpDeskVirtualPathAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts GetOldHelpDeskVirtualPath asynchronously; the result is delivered through
        ''' GetOldHelpDeskVirtualPathCompleted.
        ''' </summary>
        Public Overloads Sub GetOldHelpDeskVirtualPathAsync(ByVal userState As Object)
            If (Me.GetOldHelpDeskVirtualPathOperationCompleted Is Nothing) Then
                Me.GetOldHelpDeskVirtualPathOperationCompleted = AddressOf Me.OnGetOldHelpDeskVirtualPathOperationCompleted
            End If
            Me.InvokeAsync("GetOldHelpDeskVirtualPath", New Object(-1) {}, Me.GetOldHelpDeskVirtualPathOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Only raises the event when a subscriber exists, so with no handler the reply is dropped.
        ''' </summary>
        Private Sub OnGetOldHelpDeskVirtualPathOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOldHelpDeskVirtualPathCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOldHelpDeskVirtualPathCompleted(Me, New GetOldHelpDeskVirtualPathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless query for GetOldHelpDeskPhysicalPath; the reply is a single string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOldHelpDeskPhysicalPath", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOldHelpDeskPhysicalPath() As String
            ' Uses the same empty-array call as the other parameterless operations.
            Dim results() As Object = Me.Invoke("GetOldHelpDeskPhysicalPath", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetOldHelpDeskPhysicalPathAsync()
            Me.GetOldHelpDeskPhysicalPathAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is created on first use and reused by every later asynchronous
        ''' call of this operation.
        ''' </summary>
        Public Overloads Sub GetOldHelpDeskPhysicalPathAsync(ByVal userState As Object)
            If (Me.GetOldHelpDeskPhysicalPathOperationCompleted Is Nothing) Then
                Me.GetOldHelpDeskPhysicalPathOperationCompleted = AddressOf Me.OnGetOldHelpDeskPhysicalPathOperationCompleted
            End If
            Me.InvokeAsync("GetOldHelpDeskPhysicalPath", New Object(-1) {}, Me.GetOldHelpDeskPhysicalPathOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the GetOldHelpDeskPhysicalPath reply in its typed args for subscribers.
        ''' </summary>
        Private Sub OnGetOldHelpDeskPhysicalPathOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOldHelpDeskPhysicalPathCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOldHelpDeskPhysicalPathCompleted(Me, New GetOldHelpDeskPhysicalPathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a folder name string from the service, with no parameters in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTicketsFolderName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTicketsFolderName() As String
            ' Sends an empty wrapper request and blocks until the string reply comes back.
            Dim results() As Object = Me.Invoke("GetTicketsFolderName", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetTicketsFolderNameAsync()
            Me.GetTicketsFolderNameAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of GetTicketsFolderName; the result comes back through its completed
        ''' event.
        ''' </summary>
        Public Overloads Sub GetTicketsFolderNameAsync(ByVal userState As Object)
            If (Me.GetTicketsFolderNameOperationCompleted Is Nothing) Then
                Me.GetTicketsFolderNameOperationCompleted = AddressOf Me.OnGetTicketsFolderNameOperationCompleted
            End If
            Me.InvokeAsync("GetTicketsFolderName", New Object(-1) {}, Me.GetTicketsFolderNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GetTicketsFolderName; a failed request shows up in the args'
        ''' Error rather than as an exception.
        ''' </summary>
        Private Sub OnGetTicketsFolderNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTicketsFolderNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTicketsFolderNameCompleted(Me, New GetTicketsFolderNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless query returning the attachments folder name as a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTicketAttachmentsFolderName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTicketAttachmentsFolderName() As String
            ' Zero-element argument array, so no parameter elements appear inside the request
            ' wrapper.
            Dim results() As Object = Me.Invoke("GetTicketAttachmentsFolderName", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetTicketAttachmentsFolderNameAsync()
            Me.GetTicketAttachmentsFolderNameAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts GetTicketAttachmentsFolderName in the background; userState identifies this call
        ''' in the completion args.
        ''' </summary>
        Public Overloads Sub GetTicketAttachmentsFolderNameAsync(ByVal userState As Object)
            If (Me.GetTicketAttachmentsFolderNameOperationCompleted Is Nothing) Then
                Me.GetTicketAttachmentsFolderNameOperationCompleted = AddressOf Me.OnGetTicketAttachmentsFolderNameOperationCompleted
            End If
            Me.InvokeAsync("GetTicketAttachmentsFolderName", New Object(-1) {}, Me.GetTicketAttachmentsFolderNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last completion callback in this set; it follows the same pattern of checking for
        ''' handlers, casting the args and raising the typed event.
        ''' </summary>
        Private Sub OnGetTicketAttachmentsFolderNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTicketAttachmentsFolderNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTicketAttachmentsFolderNameCompleted(Me, New GetTicketAttachmentsFolderNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
