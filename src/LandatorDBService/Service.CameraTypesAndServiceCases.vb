' Exposes SOAP operations named for camera types, service cases, search lists and image storage as
' typed client calls on the Service proxy. Each operation comes as a blocking function plus a pair
' of async subs. The function passes its arguments to Invoke and unpacks the returned object
' array: index 0 holds the Boolean result, and later indices hold the ByRef outputs in declaration
' order. Each async starter creates its completion delegate lazily, caches it in a field for that
' operation, and starts InvokeAsync. That delegate raises the matching Completed event only when a
' handler is attached. Every call sends name and passwd as its first two arguments.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace LandatorDBService
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The binding is document literal and wrapped. The request and reply are each wrapped in
        ''' an element named after the operation, and each parameter becomes a child element with
        ''' the same name. Renaming a parameter here therefore changes the XML that is sent and can
        ''' break the call. The first string is the SOAPAction header value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetCamTyp", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCamTyp(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByRef IstTyp As String, ByRef SollTyp As String) As Boolean
            ' Invoke blocks until the reply arrives and throws on a SOAP fault or transport error,
            ' so in that case neither out parameter is assigned. IstTyp and SollTyp sit in the
            ' argument array, so their current values are sent in the request as well as read
            ' back.
            Dim results() As Object = Me.Invoke("GetCamTyp", New Object() {name, passwd, sn, IstTyp, SollTyp})
            ' Results are laid out with the return value at index 0, followed by the out values in
            ' parameter order. Here results(1) is IstTyp and results(2) is SollTyp, so swapping
            ' these indexes would silently exchange the two strings.
            IstTyp = CType(results(1),String)
            SollTyp = CType(results(2),String)
            ' The Boolean is read last, after both out parameters are set, so the caller receives
            ' the returned strings even when the result is False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the call with no user state, so GetCamTypCompleted handlers see UserState as
        ''' Nothing and cannot tell overlapping calls apart by it.
        ''' </summary>
        Public Overloads Sub GetCamTypAsync(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal IstTyp As String, ByVal SollTyp As String)
            Me.GetCamTypAsync(name, passwd, sn, IstTyp, SollTyp, Nothing)
        End Sub
        
        ''' <summary>
        ''' IstTyp and SollTyp are ByVal here, so their values are only sent. The server's returned
        ''' values reach the caller only through the GetCamTypCompleted event arguments.
        ''' </summary>
        Public Overloads Sub GetCamTypAsync(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal IstTyp As String, ByVal SollTyp As String, ByVal userState As Object)
            ' The completion delegate is created once and kept in the field, so every later async
            ' call for this operation reuses the same instance.
            If (Me.GetCamTypOperationCompleted Is Nothing) Then
                Me.GetCamTypOperationCompleted = AddressOf Me.OnGetCamTypOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply or an error arrives, it calls the cached
            ' delegate with an InvokeCompletedEventArgs, and userState comes back unchanged in
            ' that argument so a handler can match each completion to its request.
            Me.InvokeAsync("GetCamTyp", New Object() {name, passwd, sn, IstTyp, SollTyp}, Me.GetCamTypOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async call finishes, whether it succeeded, failed or was cancelled.
        ''' Failures arrive in invokeArgs.Error instead of being thrown.
        ''' </summary>
        Private Sub OnGetCamTypOperationCompleted(ByVal arg As Object)
            ' GetCamTypCompletedEvent is the hidden backing field Visual Basic generates for the
            ' GetCamTypCompleted event. It is Nothing when no handler is attached, and in that
            ' case the completion, including any error, is dropped.
            If (Not (Me.GetCamTypCompletedEvent) Is Nothing) Then
                ' The delegate signature types arg as Object, and this cast recovers the Results,
                ' Error, Cancelled and UserState values supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are forwarded unchanged. The raw Results array keeps the
                ' blocking layout: the Boolean at index 0, then IstTyp, then SollTyp.
                RaiseEvent GetCamTypCompleted(Me, New GetCamTypCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/SetCamIstTyp", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetCamIstTyp(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal IstTyp As String) As Boolean
            ' This operation has no ByRef parameters, so only index 0 of results carries a value
            ' the caller uses.
            Dim results() As Object = Me.Invoke("SetCamIstTyp", New Object() {name, passwd, sn, IstTyp})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts SetCamIstTyp without user state by forwarding Nothing to the full overload.
        ''' </summary>
        Public Overloads Sub SetCamIstTypAsync(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal IstTyp As String)
            Me.SetCamIstTypAsync(name, passwd, sn, IstTyp, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy delegate caching as the other async starters. Each operation has
        ''' its own field and handler, so completions of different operations never share an event.
        ''' </summary>
        Public Overloads Sub SetCamIstTypAsync(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal IstTyp As String, ByVal userState As Object)
            If (Me.SetCamIstTypOperationCompleted Is Nothing) Then
                Me.SetCamIstTypOperationCompleted = AddressOf Me.OnSetCamIstTypOperationCompleted
            End If
            Me.InvokeAsync("SetCamIstTyp", New Object() {name, passwd, sn, IstTyp}, Me.SetCamIstTypOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetCamIstTypCompleted only if a handler is attached. Otherwise the Boolean result
        ''' and any error are discarded without notice.
        ''' </summary>
        Private Sub OnSetCamIstTypOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetCamIstTypCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetCamIstTypCompleted(Me, New SetCamIstTypCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/HasCameraServiceCase", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HasCameraServiceCase(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByRef service_case_id As Integer, ByRef service_case_type As Integer) As Boolean
            ' service_case_id and service_case_type are in the argument array, so their current
            ' values travel in the request before being replaced by the reply.
            Dim results() As Object = Me.Invoke("HasCameraServiceCase", New Object() {name, passwd, sn, service_case_id, service_case_type})
            ' Indexes follow parameter order: results(1) is service_case_id and results(2) is
            ' service_case_type.
            service_case_id = CType(results(1),Integer)
            service_case_type = CType(results(2),Integer)
            ' Both integers are assigned whatever the Boolean is, so their values on a False
            ' result are whatever the server put in the reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub HasCameraServiceCaseAsync(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal service_case_id As Integer, ByVal service_case_type As Integer)
            Me.HasCameraServiceCaseAsync(name, passwd, sn, service_case_id, service_case_type, Nothing)
        End Sub
        
        ''' <summary>
        ''' The two integers given here are request inputs only. The returned case id and type are
        ''' available through HasCameraServiceCaseCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub HasCameraServiceCaseAsync(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal service_case_id As Integer, ByVal service_case_type As Integer, ByVal userState As Object)
            If (Me.HasCameraServiceCaseOperationCompleted Is Nothing) Then
                Me.HasCameraServiceCaseOperationCompleted = AddressOf Me.OnHasCameraServiceCaseOperationCompleted
            End If
            Me.InvokeAsync("HasCameraServiceCase", New Object() {name, passwd, sn, service_case_id, service_case_type}, Me.HasCameraServiceCaseOperationCompleted, userState)
        End Sub
        
        Private Sub OnHasCameraServiceCaseOperationCompleted(ByVal arg As Object)
            ' If nothing subscribed to HasCameraServiceCaseCompleted, the reply is ignored and no
            ' conversion of the results takes place.
            If (Not (Me.HasCameraServiceCaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HasCameraServiceCaseCompleted(Me, New HasCameraServiceCaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetServiceCaseEinDate", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServiceCaseEinDate(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByRef ein_date As Date) As Boolean
            ' ein_date is a Date value type, so it is always serialized and sent, even if the
            ' caller never set it. The server's value then replaces it.
            Dim results() As Object = Me.Invoke("GetServiceCaseEinDate", New Object() {name, passwd, service_case_id, ein_date})
            ' results(1) holds ein_date, the only out value of this operation.
            ein_date = CType(results(1),Date)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts GetServiceCaseEinDate with no user state.
        ''' </summary>
        Public Overloads Sub GetServiceCaseEinDateAsync(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByVal ein_date As Date)
            Me.GetServiceCaseEinDateAsync(name, passwd, service_case_id, ein_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' ein_date is passed by value and only sent here. The returned date is read from
        ''' GetServiceCaseEinDateCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetServiceCaseEinDateAsync(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByVal ein_date As Date, ByVal userState As Object)
            If (Me.GetServiceCaseEinDateOperationCompleted Is Nothing) Then
                Me.GetServiceCaseEinDateOperationCompleted = AddressOf Me.OnGetServiceCaseEinDateOperationCompleted
            End If
            Me.InvokeAsync("GetServiceCaseEinDate", New Object() {name, passwd, service_case_id, ein_date}, Me.GetServiceCaseEinDateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the generic InvokeCompletedEventArgs into the operation-specific argument type
        ''' before raising the event, as every completion handler in this class does.
        ''' </summary>
        Private Sub OnGetServiceCaseEinDateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetServiceCaseEinDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetServiceCaseEinDateCompleted(Me, New GetServiceCaseEinDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetServiceCaseText", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServiceCaseText(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByRef text As String) As Boolean
            ' text goes out with its current value and is overwritten afterwards with results(1).
            Dim results() As Object = Me.Invoke("GetServiceCaseText", New Object() {name, passwd, service_case_id, text})
            ' CType passes a Nothing string through unchanged. If the reply leaves this value
            ' empty, text may come back as Nothing rather than an empty string, so check it before
            ' use.
            text = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts GetServiceCaseText without user state.
        ''' </summary>
        Public Overloads Sub GetServiceCaseTextAsync(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByVal text As String)
            Me.GetServiceCaseTextAsync(name, passwd, service_case_id, text, Nothing)
        End Sub
        
        ''' <summary>
        ''' The text passed in here is only sent. The returned text is available only in
        ''' GetServiceCaseTextCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetServiceCaseTextAsync(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByVal text As String, ByVal userState As Object)
            If (Me.GetServiceCaseTextOperationCompleted Is Nothing) Then
                Me.GetServiceCaseTextOperationCompleted = AddressOf Me.OnGetServiceCaseTextOperationCompleted
            End If
            Me.InvokeAsync("GetServiceCaseText", New Object() {name, passwd, service_case_id, text}, Me.GetServiceCaseTextOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetServiceCaseTextOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetServiceCaseTextCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetServiceCaseTextCompleted(Me, New GetServiceCaseTextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetServiceCaseLastState", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServiceCaseLastState(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByRef state As Integer) As Boolean
            ' state is sent with its current integer value, and the server's value comes back in
            ' results(1).
            Dim results() As Object = Me.Invoke("GetServiceCaseLastState", New Object() {name, passwd, service_case_id, state})
            state = CType(results(1),Integer)
            ' The Boolean is returned after state is updated, so callers read both from a single
            ' round trip.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Overload that passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub GetServiceCaseLastStateAsync(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByVal state As Integer)
            Me.GetServiceCaseLastStateAsync(name, passwd, service_case_id, state, Nothing)
        End Sub
        
        ''' <summary>
        ''' state is ByVal here. The value the server returns is available only through
        ''' GetServiceCaseLastStateCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetServiceCaseLastStateAsync(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByVal state As Integer, ByVal userState As Object)
            If (Me.GetServiceCaseLastStateOperationCompleted Is Nothing) Then
                Me.GetServiceCaseLastStateOperationCompleted = AddressOf Me.OnGetServiceCaseLastStateOperationCompleted
            End If
            Me.InvokeAsync("GetServiceCaseLastState", New Object() {name, passwd, service_case_id, state}, Me.GetServiceCaseLastStateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetServiceCaseLastStateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetServiceCaseLastStateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetServiceCaseLastStateCompleted(Me, New GetServiceCaseLastStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/ChangeServiceCaseType", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangeServiceCaseType(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByRef typ As Integer) As Boolean
            ' typ is ByRef: the requested type is sent, and the value the server returns replaces
            ' it. After the call, typ holds the reply rather than necessarily the value the caller
            ' passed.
            Dim results() As Object = Me.Invoke("ChangeServiceCaseType", New Object() {name, passwd, service_case_id, typ})
            ' results(1) overwrites typ even when the Boolean result is False.
            typ = CType(results(1),Integer)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ChangeServiceCaseTypeAsync(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByVal typ As Integer)
            Me.ChangeServiceCaseTypeAsync(name, passwd, service_case_id, typ, Nothing)
        End Sub
        
        ''' <summary>
        ''' typ is ByVal here. The server's value is available only from
        ''' ChangeServiceCaseTypeCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub ChangeServiceCaseTypeAsync(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByVal typ As Integer, ByVal userState As Object)
            If (Me.ChangeServiceCaseTypeOperationCompleted Is Nothing) Then
                Me.ChangeServiceCaseTypeOperationCompleted = AddressOf Me.OnChangeServiceCaseTypeOperationCompleted
            End If
            Me.InvokeAsync("ChangeServiceCaseType", New Object() {name, passwd, service_case_id, typ}, Me.ChangeServiceCaseTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnChangeServiceCaseTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChangeServiceCaseTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ChangeServiceCaseTypeCompleted(Me, New ChangeServiceCaseTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/OpenServiceCase", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OpenServiceCase(ByVal name As String, ByVal passwd As String, ByVal type As Integer, ByVal sn As Integer, ByVal text As String, ByRef service_case_id As Integer) As Boolean
            ' The array order name, passwd, type, sn, text, service_case_id matches the parameter
            ' order, because Invoke maps entries to parameters by position. Of these, only
            ' service_case_id is an output.
            Dim results() As Object = Me.Invoke("OpenServiceCase", New Object() {name, passwd, type, sn, text, service_case_id})
            ' results(1) is the case id from the reply, the single out value of this operation.
            service_case_id = CType(results(1),Integer)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts OpenServiceCase without user state.
        ''' </summary>
        Public Overloads Sub OpenServiceCaseAsync(ByVal name As String, ByVal passwd As String, ByVal type As Integer, ByVal sn As Integer, ByVal text As String, ByVal service_case_id As Integer)
            Me.OpenServiceCaseAsync(name, passwd, type, sn, text, service_case_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The service_case_id given here is only sent. The id returned by the server arrives in
        ''' OpenServiceCaseCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub OpenServiceCaseAsync(ByVal name As String, ByVal passwd As String, ByVal type As Integer, ByVal sn As Integer, ByVal text As String, ByVal service_case_id As Integer, ByVal userState As Object)
            If (Me.OpenServiceCaseOperationCompleted Is Nothing) Then
                Me.OpenServiceCaseOperationCompleted = AddressOf Me.OnOpenServiceCaseOperationCompleted
            End If
            Me.InvokeAsync("OpenServiceCase", New Object() {name, passwd, type, sn, text, service_case_id}, Me.OpenServiceCaseOperationCompleted, userState)
        End Sub
        
        Private Sub OnOpenServiceCaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.OpenServiceCaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OpenServiceCaseCompleted(Me, New OpenServiceCaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The name in the attribute and the name in the Invoke string must both stay identical to
        ''' the operation name the server exposes. Changing either one alone breaks the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetDistrubtorName", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDistrubtorName(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByRef d_name As String) As Boolean
            ' The serial number is carried in an element named snr, taken from this parameter
            ' name.
            Dim results() As Object = Me.Invoke("GetDistrubtorName", New Object() {name, passwd, snr, d_name})
            ' results(1) is d_name, the only out value.
            d_name = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub GetDistrubtorNameAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal d_name As String)
            Me.GetDistrubtorNameAsync(name, passwd, snr, d_name, Nothing)
        End Sub
        
        ''' <summary>
        ''' d_name is ByVal here and only sent. The returned name comes through
        ''' GetDistrubtorNameCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetDistrubtorNameAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal d_name As String, ByVal userState As Object)
            If (Me.GetDistrubtorNameOperationCompleted Is Nothing) Then
                Me.GetDistrubtorNameOperationCompleted = AddressOf Me.OnGetDistrubtorNameOperationCompleted
            End If
            Me.InvokeAsync("GetDistrubtorName", New Object() {name, passwd, snr, d_name}, Me.GetDistrubtorNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDistrubtorNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDistrubtorNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDistrubtorNameCompleted(Me, New GetDistrubtorNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the credentials and a serial number, and returns only the Boolean. No out
        ''' value is produced.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/CloseServiceCaseAll", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CloseServiceCaseAll(ByVal name As String, ByVal passwd As String, ByVal snr As Integer) As Boolean
            ' results(0) is the only entry read. This call ignores any other content in the reply.
            Dim results() As Object = Me.Invoke("CloseServiceCaseAll", New Object() {name, passwd, snr})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts CloseServiceCaseAll with no user state.
        ''' </summary>
        Public Overloads Sub CloseServiceCaseAllAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer)
            Me.CloseServiceCaseAllAsync(name, passwd, snr, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazily cached completion delegate as the other async starters, in its own
        ''' field.
        ''' </summary>
        Public Overloads Sub CloseServiceCaseAllAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal userState As Object)
            If (Me.CloseServiceCaseAllOperationCompleted Is Nothing) Then
                Me.CloseServiceCaseAllOperationCompleted = AddressOf Me.OnCloseServiceCaseAllOperationCompleted
            End If
            Me.InvokeAsync("CloseServiceCaseAll", New Object() {name, passwd, snr}, Me.CloseServiceCaseAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnCloseServiceCaseAllOperationCompleted(ByVal arg As Object)
            ' Without a CloseServiceCaseAllCompleted subscriber, an error from this async call
            ' goes unseen.
            If (Not (Me.CloseServiceCaseAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CloseServiceCaseAllCompleted(Me, New CloseServiceCaseAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetLandatorSearchList", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLandatorSearchList(ByVal name As String, ByVal passwd As String, ByRef landator_list() As clsLandatorSearch, ByVal sn1 As Integer, ByVal sn2 As Integer) As Boolean
            ' landator_list is sent in the request as well as returned.
            Dim results() As Object = Me.Invoke("GetLandatorSearchList", New Object() {name, passwd, landator_list, sn1, sn2})
            ' The caller's variable is reassigned to the array read from the reply. Any reference
            ' the caller kept to the array it passed in still points at the request contents.
            landator_list = CType(results(1),clsLandatorSearch())
            ' The list is assigned before the Boolean is returned, so it is updated even when the
            ' result is False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' sn1 and sn2 are passed through as given. The proxy itself places no check on their order
        ''' or range.
        ''' </summary>
        Public Overloads Sub GetLandatorSearchListAsync(ByVal name As String, ByVal passwd As String, ByVal landator_list() As clsLandatorSearch, ByVal sn1 As Integer, ByVal sn2 As Integer)
            Me.GetLandatorSearchListAsync(name, passwd, landator_list, sn1, sn2, Nothing)
        End Sub
        
        Public Overloads Sub GetLandatorSearchListAsync(ByVal name As String, ByVal passwd As String, ByVal landator_list() As clsLandatorSearch, ByVal sn1 As Integer, ByVal sn2 As Integer, ByVal userState As Object)
            If (Me.GetLandatorSearchListOperationCompleted Is Nothing) Then
                Me.GetLandatorSearchListOperationCompleted = AddressOf Me.OnGetLandatorSearchListOperationCompleted
            End If
            ' The array passed here is only sent with the request. The returned list is available
            ' only through GetLandatorSearchListCompletedEventArgs.
            Me.InvokeAsync("GetLandatorSearchList", New Object() {name, passwd, landator_list, sn1, sn2}, Me.GetLandatorSearchListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLandatorSearchListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLandatorSearchListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned list is read from the Results array inside
                ' GetLandatorSearchListCompletedEventArgs.
                RaiseEvent GetLandatorSearchListCompleted(Me, New GetLandatorSearchListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetLandatorSearchList2", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLandatorSearchList2(ByVal name As String, ByVal passwd As String, ByRef landator_list() As clsLandatorSearch, ByVal kunde As String) As Boolean
            ' Same shape as GetLandatorSearchList, but the kunde string replaces the two serial
            ' numbers. The list is again both sent and returned.
            Dim results() As Object = Me.Invoke("GetLandatorSearchList2", New Object() {name, passwd, landator_list, kunde})
            ' results(1) replaces landator_list with the array from the reply.
            landator_list = CType(results(1),clsLandatorSearch())
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts GetLandatorSearchList2 with no user state.
        ''' </summary>
        Public Overloads Sub GetLandatorSearchList2Async(ByVal name As String, ByVal passwd As String, ByVal landator_list() As clsLandatorSearch, ByVal kunde As String)
            Me.GetLandatorSearchList2Async(name, passwd, landator_list, kunde, Nothing)
        End Sub
        
        Public Overloads Sub GetLandatorSearchList2Async(ByVal name As String, ByVal passwd As String, ByVal landator_list() As clsLandatorSearch, ByVal kunde As String, ByVal userState As Object)
            If (Me.GetLandatorSearchList2OperationCompleted Is Nothing) Then
                Me.GetLandatorSearchList2OperationCompleted = AddressOf Me.OnGetLandatorSearchList2OperationCompleted
            End If
            ' The returned list arrives only in GetLandatorSearchList2CompletedEventArgs.
            Me.InvokeAsync("GetLandatorSearchList2", New Object() {name, passwd, landator_list, kunde}, Me.GetLandatorSearchList2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLandatorSearchList2OperationCompleted(ByVal arg As Object)
            ' With no subscriber to GetLandatorSearchList2Completed, the returned list is
            ' discarded.
            If (Not (Me.GetLandatorSearchList2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLandatorSearchList2Completed(Me, New GetLandatorSearchList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a short note, a file name, a service case id and the data64 string, and returns
        ''' only the Boolean. The proxy sends data64 exactly as the caller supplies it, with no
        ''' encoding or size check of its own.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/SaveImageInDb", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveImageInDb(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal shortNote As String, ByVal fileName As String, ByVal service_case_id As Integer, ByVal data64 As String) As Boolean
            ' The whole payload travels in one SOAP request, so this blocking call holds the
            ' calling thread until the upload and the reply both finish.
            Dim results() As Object = Me.Invoke("SaveImageInDb", New Object() {name, passwd, snr, shortNote, fileName, service_case_id, data64})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the upload asynchronously with Nothing as user state, so completions of several
        ''' concurrent uploads cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub SaveImageInDbAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal shortNote As String, ByVal fileName As String, ByVal service_case_id As Integer, ByVal data64 As String)
            Me.SaveImageInDbAsync(name, passwd, snr, shortNote, fileName, service_case_id, data64, Nothing)
        End Sub
        
    End Class
    
End Namespace
