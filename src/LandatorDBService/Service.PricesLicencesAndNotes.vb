' Client-side calls to a SOAP web service for prices, label texts, licences, notes, service cases
' and customer changes, built on SoapHttpClientProtocol. Most operations have a blocking function
' that calls Invoke and unpacks the returned object array, plus two Async overloads that call
' InvokeAsync and later raise a matching Completed event through a private callback. Each callback
' delegate is kept in its own field, created on the first async call and reused after that. In the
' results array the return value sits at index 0 and the ByRef values follow in parameter order,
' so each CType index must match its signature.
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
        ''' Sends landator_details for snr and reports the outcome only through
        ''' UpdateLandatorDetailsCompleted. The caller gets no direct return value.
        ''' </summary>
        Public Overloads Sub UpdateLandatorDetailsAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal landator_details As clsLandatorDetails, ByVal userState As Object)
            ' The delegate is created only on the first async call for this instance, and later
            ' calls reuse the stored field instead of allocating a new delegate each time.
            If (Me.UpdateLandatorDetailsOperationCompleted Is Nothing) Then
                Me.UpdateLandatorDetailsOperationCompleted = AddressOf Me.OnUpdateLandatorDetailsOperationCompleted
            End If
            ' The object array order must match the parameter order of the remote operation. With
            ' wrapped literal style, the parameter names become the request's child element names,
            ' so renaming a parameter changes what is sent.
            Me.InvokeAsync("UpdateLandatorDetails", New Object() {name, passwd, snr, landator_details}, Me.UpdateLandatorDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this when the request finishes, fails or is cancelled. It passes an
        ''' InvokeCompletedEventArgs boxed as Object.
        ''' </summary>
        Private Sub OnUpdateLandatorDetailsOperationCompleted(ByVal arg As Object)
            ' UpdateLandatorDetailsCompletedEvent is the backing field Visual Basic creates for
            ' the event. If no handler is attached, the outcome, including any error, is dropped
            ' without a trace.
            If (Not (Me.UpdateLandatorDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. Handlers
                ' must check Error and Cancelled before they rely on Results.
                RaiseEvent UpdateLandatorDetailsCompleted(Me, New UpdateLandatorDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action URI and the namespaces must match the service's contract exactly. A
        ''' mismatch makes the server reject or misroute the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docservice.example/LandatorDBService/GetDistributorPrices", RequestNamespace:="http://www.docservice.example/LandatorDBService", ResponseNamespace:="http://www.docservice.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDistributorPrices(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByRef landator_prices As clsLandatorPrices) As Boolean
            ' The string passed to Invoke must equal this method's own name, because the base
            ' class uses it to find the attribute above. Renaming the function without updating
            ' the string breaks the call. A failed request raises an exception from Invoke, so the
            ' lines below are not reached.
            Dim results() As Object = Me.Invoke("GetDistributorPrices", New Object() {name, passwd, c_id, landator_prices})
            ' Because the parameter is ByRef, the caller's current landator_prices is also sent in
            ' the request. It is then replaced here by the object the service returns.
            landator_prices = CType(results(1),clsLandatorPrices)
            ' For a successful call, index 0 carries the Boolean the service returns. Index 1 held
            ' the prices object handled above.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing, so the Completed handler gets Nothing as UserState
        ''' and cannot tell overlapping calls apart by state.
        ''' </summary>
        Public Overloads Sub GetDistributorPricesAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal landator_prices As clsLandatorPrices)
            Me.GetDistributorPricesAsync(name, passwd, c_id, landator_prices, Nothing)
        End Sub
        
        ''' <summary>
        ''' landator_prices is ByVal here, unlike in the blocking form. The caller's variable is not
        ''' updated, and the service's returned object reaches listeners only inside the Results
        ''' array given to GetDistributorPricesCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetDistributorPricesAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal landator_prices As clsLandatorPrices, ByVal userState As Object)
            If (Me.GetDistributorPricesOperationCompleted Is Nothing) Then
                Me.GetDistributorPricesOperationCompleted = AddressOf Me.OnGetDistributorPricesOperationCompleted
            End If
            ' Control returns at once. The outcome arrives later through
            ' OnGetDistributorPricesOperationCompleted and the GetDistributorPricesCompleted
            ' event.
            Me.InvokeAsync("GetDistributorPrices", New Object() {name, passwd, c_id, landator_prices}, Me.GetDistributorPricesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDistributorPricesOperationCompleted(ByVal arg As Object)
            ' With no subscriber, no event args are built and the fetched prices are lost.
            If (Not (Me.GetDistributorPricesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDistributorPricesCompleted(Me, New GetDistributorPricesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Asks for label texts selected by the type string. The Boolean result and the filled
        ''' clsLandatorLabel come back together in one response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docservice.example/LandatorDBService/GetLabelTexts", RequestNamespace:="http://www.docservice.example/LandatorDBService", ResponseNamespace:="http://www.docservice.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLabelTexts(ByVal name As String, ByVal passwd As String, ByVal type As String, ByRef label_txts As clsLandatorLabel) As Boolean
            ' label_txts is serialized into the request as it stands, so a Nothing object is sent
            ' as an absent or empty element rather than rejected on this side.
            Dim results() As Object = Me.Invoke("GetLabelTexts", New Object() {name, passwd, type, label_txts})
            ' Slot 1 replaces the caller's object reference. Any reference the caller kept to the
            ' old object no longer matches label_txts after this line.
            label_txts = CType(results(1),clsLandatorLabel)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Short overload for callers that do not need to match completions. It delegates to the
        ''' full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetLabelTextsAsync(ByVal name As String, ByVal passwd As String, ByVal type As String, ByVal label_txts As clsLandatorLabel)
            Me.GetLabelTextsAsync(name, passwd, type, label_txts, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the label request without blocking. The fetched labels reach code only through
        ''' the GetLabelTextsCompleted event.
        ''' </summary>
        Public Overloads Sub GetLabelTextsAsync(ByVal name As String, ByVal passwd As String, ByVal type As String, ByVal label_txts As clsLandatorLabel, ByVal userState As Object)
            If (Me.GetLabelTextsOperationCompleted Is Nothing) Then
                Me.GetLabelTextsOperationCompleted = AddressOf Me.OnGetLabelTextsOperationCompleted
            End If
            Me.InvokeAsync("GetLabelTexts", New Object() {name, passwd, type, label_txts}, Me.GetLabelTextsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the framework's completion object into GetLabelTextsCompletedEventArgs, which
        ''' carries the label result to subscribers.
        ''' </summary>
        Private Sub OnGetLabelTextsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLabelTextsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLabelTextsCompleted(Me, New GetLabelTextsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The ready price travels as a String, not a number, so any parsing or formatting is left
        ''' to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docservice.example/LandatorDBService/GetLandatorReadyPrice", RequestNamespace:="http://www.docservice.example/LandatorDBService", ResponseNamespace:="http://www.docservice.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLandatorReadyPrice(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByRef ready_price As String) As Boolean
            ' ready_price is sent as well as received. For example, a caller passing "" sends an
            ' empty element and gets back whatever string the service puts in slot 1.
            Dim results() As Object = Me.Invoke("GetLandatorReadyPrice", New Object() {name, passwd, c_id, ready_price})
            ' The caller's ready_price is overwritten only after Invoke succeeds. If Invoke
            ' throws, the old value stays.
            ready_price = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The ready_price given here is only sent in the request. The returned price is read from
        ''' the event args' Results, not from this variable.
        ''' </summary>
        Public Overloads Sub GetLandatorReadyPriceAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal ready_price As String)
            Me.GetLandatorReadyPriceAsync(name, passwd, c_id, ready_price, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other async operations. This field is used only for
        ''' GetLandatorReadyPrice completions.
        ''' </summary>
        Public Overloads Sub GetLandatorReadyPriceAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal ready_price As String, ByVal userState As Object)
            If (Me.GetLandatorReadyPriceOperationCompleted Is Nothing) Then
                Me.GetLandatorReadyPriceOperationCompleted = AddressOf Me.OnGetLandatorReadyPriceOperationCompleted
            End If
            Me.InvokeAsync("GetLandatorReadyPrice", New Object() {name, passwd, c_id, ready_price}, Me.GetLandatorReadyPriceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on completion and forwards the outcome to GetLandatorReadyPriceCompleted handlers,
        ''' if any are attached.
        ''' </summary>
        Private Sub OnGetLandatorReadyPriceOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLandatorReadyPriceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLandatorReadyPriceCompleted(Me, New GetLandatorReadyPriceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends both c_id and bundle_id. Its two ByRef strings, retail and dealer, are the only
        ''' ByRef pair in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docservice.example/LandatorDBService/GetBundlePrices", RequestNamespace:="http://www.docservice.example/LandatorDBService", ResponseNamespace:="http://www.docservice.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBundlePrices(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal bundle_id As Integer, ByRef retail As String, ByRef dealer As String) As Boolean
            ' retail and dealer go out in this order, and the response returns them in the same
            ' order after the Boolean.
            Dim results() As Object = Me.Invoke("GetBundlePrices", New Object() {name, passwd, c_id, bundle_id, retail, dealer})
            ' A response of, for example, {True, "120", "90"} sets retail to "120" here and dealer
            ' to "90" on the next line. Both are strings, so swapping the indexes would silently
            ' swap the prices instead of failing.
            retail = CType(results(1),String)
            dealer = CType(results(2),String)
            ' The Boolean is read last, after both ByRef values have been written. A False result
            ' still leaves retail and dealer replaced by whatever the service returned.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The ByVal retail and dealer passed here are sent only and never written back. Read the
        ''' updated prices from the completed event's Results.
        ''' </summary>
        Public Overloads Sub GetBundlePricesAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal bundle_id As Integer, ByVal retail As String, ByVal dealer As String)
            Me.GetBundlePricesAsync(name, passwd, c_id, bundle_id, retail, dealer, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full overload, with a userState that is copied to the completed event so a handler
        ''' can match a response to this call.
        ''' </summary>
        Public Overloads Sub GetBundlePricesAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal bundle_id As Integer, ByVal retail As String, ByVal dealer As String, ByVal userState As Object)
            If (Me.GetBundlePricesOperationCompleted Is Nothing) Then
                Me.GetBundlePricesOperationCompleted = AddressOf Me.OnGetBundlePricesOperationCompleted
            End If
            ' The argument array has six elements, matching the six-part request, so its order
            ' must stay in step with the blocking GetBundlePrices.
            Me.InvokeAsync("GetBundlePrices", New Object() {name, passwd, c_id, bundle_id, retail, dealer}, Me.GetBundlePricesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Packs the results, holding three values (the Boolean, retail and dealer), into
        ''' GetBundlePricesCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnGetBundlePricesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBundlePricesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBundlePricesCompleted(Me, New GetBundlePricesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the Boolean operations, this returns a String, and the error message comes back
        ''' through the ByRef strErrorMsg. It takes no name or passwd; iSecrurityCode, iLicenceType
        ''' and strSerialNumber are the whole request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docservice.example/LandatorDBService/GetLicence", RequestNamespace:="http://www.docservice.example/LandatorDBService", ResponseNamespace:="http://www.docservice.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicence(ByVal iSecrurityCode As Integer, ByVal iLicenceType As Integer, ByVal strSerialNumber As String, ByRef strErrorMsg As String) As String
            ' strErrorMsg is also sent in the request. Whatever the caller holds in it goes over
            ' the wire before the service's reply replaces it.
            Dim results() As Object = Me.Invoke("GetLicence", New Object() {iSecrurityCode, iLicenceType, strSerialNumber, strErrorMsg})
            ' For example, a response of {"", "some message"} puts "some message" into strErrorMsg
            ' here and returns "" on the next line. Callers have to look at both values, since no
            ' Boolean flag is returned.
            strErrorMsg = CType(results(1),String)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all four values with a Nothing userState. The message from the service arrives
        ''' only in the completed event.
        ''' </summary>
        Public Overloads Sub GetLicenceAsync(ByVal iSecrurityCode As Integer, ByVal iLicenceType As Integer, ByVal strSerialNumber As String, ByVal strErrorMsg As String)
            Me.GetLicenceAsync(iSecrurityCode, iLicenceType, strSerialNumber, strErrorMsg, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a licence request in the background. The licence string and the error message end
        ''' up in the Results passed to GetLicenceCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetLicenceAsync(ByVal iSecrurityCode As Integer, ByVal iLicenceType As Integer, ByVal strSerialNumber As String, ByVal strErrorMsg As String, ByVal userState As Object)
            If (Me.GetLicenceOperationCompleted Is Nothing) Then
                Me.GetLicenceOperationCompleted = AddressOf Me.OnGetLicenceOperationCompleted
            End If
            Me.InvokeAsync("GetLicence", New Object() {iSecrurityCode, iLicenceType, strSerialNumber, strErrorMsg}, Me.GetLicenceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetLicenceCompleted only when a handler is attached. Otherwise the licence string
        ''' and any error are discarded.
        ''' </summary>
        Private Sub OnGetLicenceOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLicenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLicenceCompleted(Me, New GetLicenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same signature and unpacking as GetLicence, but a different SOAP action and
        ''' method string, so the service treats it as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docservice.example/LandatorDBService/GetLicenceIntern", RequestNamespace:="http://www.docservice.example/LandatorDBService", ResponseNamespace:="http://www.docservice.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicenceIntern(ByVal iSecrurityCode As Integer, ByVal iLicenceType As Integer, ByVal strSerialNumber As String, ByRef strErrorMsg As String) As String
            ' The string "GetLicenceIntern" and the function name must stay identical, because the
            ' base class looks up this method's attribute by that name.
            Dim results() As Object = Me.Invoke("GetLicenceIntern", New Object() {iSecrurityCode, iLicenceType, strSerialNumber, strErrorMsg})
            strErrorMsg = CType(results(1),String)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short form with no userState. Otherwise it behaves the same as the full
        ''' GetLicenceInternAsync.
        ''' </summary>
        Public Overloads Sub GetLicenceInternAsync(ByVal iSecrurityCode As Integer, ByVal iLicenceType As Integer, ByVal strSerialNumber As String, ByVal strErrorMsg As String)
            Me.GetLicenceInternAsync(iSecrurityCode, iLicenceType, strSerialNumber, strErrorMsg, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own delegate field, GetLicenceInternOperationCompleted, so its completions
        ''' never go to GetLicence handlers.
        ''' </summary>
        Public Overloads Sub GetLicenceInternAsync(ByVal iSecrurityCode As Integer, ByVal iLicenceType As Integer, ByVal strSerialNumber As String, ByVal strErrorMsg As String, ByVal userState As Object)
            If (Me.GetLicenceInternOperationCompleted Is Nothing) Then
                Me.GetLicenceInternOperationCompleted = AddressOf Me.OnGetLicenceInternOperationCompleted
            End If
            Me.InvokeAsync("GetLicenceIntern", New Object() {iSecrurityCode, iLicenceType, strSerialNumber, strErrorMsg}, Me.GetLicenceInternOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome of GetLicenceIntern to GetLicenceInternCompleted subscribers, if
        ''' any are attached.
        ''' </summary>
        Private Sub OnGetLicenceInternOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLicenceInternCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLicenceInternCompleted(Me, New GetLicenceInternCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches licence details for snr into a clsLicence. The Boolean result and the object
        ''' come back in one response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docservice.example/LandatorDBService/GetLicenceDetails", RequestNamespace:="http://www.docservice.example/LandatorDBService", ResponseNamespace:="http://www.docservice.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicenceDetails(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByRef licence_details As clsLicence) As Boolean
            ' The caller's current clsLicence goes out in the request before the reply's object
            ' replaces it.
            Dim results() As Object = Me.Invoke("GetLicenceDetails", New Object() {name, passwd, snr, licence_details})
            ' A response without a clsLicence in slot 1 leaves licence_details as Nothing, even
            ' when the Boolean is True, so check it before using its members.
            licence_details = CType(results(1),clsLicence)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload. The clsLicence passed here is only sent, and the returned one
        ''' arrives through the event.
        ''' </summary>
        Public Overloads Sub GetLicenceDetailsAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal licence_details As clsLicence)
            Me.GetLicenceDetailsAsync(name, passwd, snr, licence_details, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and returns at once. The result flows to
        ''' OnGetLicenceDetailsOperationCompleted.
        ''' </summary>
        Public Overloads Sub GetLicenceDetailsAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal licence_details As clsLicence, ByVal userState As Object)
            If (Me.GetLicenceDetailsOperationCompleted Is Nothing) Then
                Me.GetLicenceDetailsOperationCompleted = AddressOf Me.OnGetLicenceDetailsOperationCompleted
            End If
            Me.InvokeAsync("GetLicenceDetails", New Object() {name, passwd, snr, licence_details}, Me.GetLicenceDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds GetLicenceDetailsCompletedEventArgs from the completion data only when
        ''' GetLicenceDetailsCompleted has handlers.
        ''' </summary>
        Private Sub OnGetLicenceDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLicenceDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLicenceDetailsCompleted(Me, New GetLicenceDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' c_note is ByRef, so the text the service sends back replaces the caller's note after a
        ''' successful save.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docservice.example/LandatorDBService/SaveCustomerNote", RequestNamespace:="http://www.docservice.example/LandatorDBService", ResponseNamespace:="http://www.docservice.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCustomerNote(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByRef c_note As String) As Boolean
            Dim results() As Object = Me.Invoke("SaveCustomerNote", New Object() {name, passwd, snr, c_note})
            ' The returned note overwrites the caller's text. If the service gives back a changed
            ' or empty string, that becomes the caller's value.
            c_note = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The note passed here is sent only. The note the service returns can be read from the
        ''' completed event's Results, not from this argument.
        ''' </summary>
        Public Overloads Sub SaveCustomerNoteAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal c_note As String)
            Me.SaveCustomerNoteAsync(name, passwd, snr, c_note, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy setup of the callback field as the other operations, here for
        ''' SaveCustomerNote.
        ''' </summary>
        Public Overloads Sub SaveCustomerNoteAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal c_note As String, ByVal userState As Object)
            If (Me.SaveCustomerNoteOperationCompleted Is Nothing) Then
                Me.SaveCustomerNoteOperationCompleted = AddressOf Me.OnSaveCustomerNoteOperationCompleted
            End If
            Me.InvokeAsync("SaveCustomerNote", New Object() {name, passwd, snr, c_note}, Me.SaveCustomerNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaveCustomerNoteCompleted with the Boolean and the returned note inside Results.
        ''' </summary>
        Private Sub OnSaveCustomerNoteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveCustomerNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveCustomerNoteCompleted(Me, New SaveCustomerNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same request shape as SaveCustomerNote (name, passwd, snr and a ByRef note) but
        ''' targets the SaveNote operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docservice.example/LandatorDBService/SaveNote", RequestNamespace:="http://www.docservice.example/LandatorDBService", ResponseNamespace:="http://www.docservice.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveNote(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByRef note As String) As Boolean
            Dim results() As Object = Me.Invoke("SaveNote", New Object() {name, passwd, snr, note})
            ' As with the other note saves, slot 1 replaces the caller's note text once the call
            ' has succeeded.
            note = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, so the completed handler cannot tell this call apart
        ''' from others by state.
        ''' </summary>
        Public Overloads Sub SaveNoteAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal note As String)
            Me.SaveNoteAsync(name, passwd, snr, note, Nothing)
        End Sub
        
        Public Overloads Sub SaveNoteAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal note As String, ByVal userState As Object)
            If (Me.SaveNoteOperationCompleted Is Nothing) Then
                Me.SaveNoteOperationCompleted = AddressOf Me.OnSaveNoteOperationCompleted
            End If
            Me.InvokeAsync("SaveNote", New Object() {name, passwd, snr, note}, Me.SaveNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome of SaveNote to SaveNoteCompleted handlers. Without a handler, the
        ''' returned note is discarded.
        ''' </summary>
        Private Sub OnSaveNoteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveNoteCompleted(Me, New SaveNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes id where the other note saves take snr. The request element name changes to match,
        ''' because the parameter name is what gets serialized.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docservice.example/LandatorDBService/SaveHistNote", RequestNamespace:="http://www.docservice.example/LandatorDBService", ResponseNamespace:="http://www.docservice.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveHistNote(ByVal name As String, ByVal passwd As String, ByVal id As Integer, ByRef note As String) As Boolean
            Dim results() As Object = Me.Invoke("SaveHistNote", New Object() {name, passwd, id, note})
            ' The caller's note is replaced by the service's returned text once the call has
            ' succeeded.
            note = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaveHistNoteAsync(ByVal name As String, ByVal passwd As String, ByVal id As Integer, ByVal note As String)
            Me.SaveHistNoteAsync(name, passwd, id, note, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts SaveHistNote in the background, with its own completion field and event.
        ''' </summary>
        Public Overloads Sub SaveHistNoteAsync(ByVal name As String, ByVal passwd As String, ByVal id As Integer, ByVal note As String, ByVal userState As Object)
            If (Me.SaveHistNoteOperationCompleted Is Nothing) Then
                Me.SaveHistNoteOperationCompleted = AddressOf Me.OnSaveHistNoteOperationCompleted
            End If
            Me.InvokeAsync("SaveHistNote", New Object() {name, passwd, id, note}, Me.SaveHistNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the Boolean and the returned note to SaveHistNoteCompleted subscribers, if any are
        ''' attached.
        ''' </summary>
        Private Sub OnSaveHistNoteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveHistNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveHistNoteCompleted(Me, New SaveHistNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' It has no ByRef parameters, so the response carries only the Boolean, and sn and type
        ''' are sent but never written back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docservice.example/LandatorDBService/CloseServiceCase", RequestNamespace:="http://www.docservice.example/LandatorDBService", ResponseNamespace:="http://www.docservice.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CloseServiceCase(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal type As Integer) As Boolean
            Dim results() As Object = Me.Invoke("CloseServiceCase", New Object() {name, passwd, sn, type})
            ' Only index 0 exists to read here. Adding a ByRef parameter later would also require
            ' reading results(1).
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CloseServiceCaseAsync(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal type As Integer)
            Me.CloseServiceCaseAsync(name, passwd, sn, type, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full overload for CloseServiceCase. The completed event reports success through the
        ''' Boolean in Results.
        ''' </summary>
        Public Overloads Sub CloseServiceCaseAsync(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal type As Integer, ByVal userState As Object)
            If (Me.CloseServiceCaseOperationCompleted Is Nothing) Then
                Me.CloseServiceCaseOperationCompleted = AddressOf Me.OnCloseServiceCaseOperationCompleted
            End If
            Me.InvokeAsync("CloseServiceCase", New Object() {name, passwd, sn, type}, Me.CloseServiceCaseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CloseServiceCaseCompleted with the one-element results array.
        ''' </summary>
        Private Sub OnCloseServiceCaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.CloseServiceCaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CloseServiceCaseCompleted(Me, New CloseServiceCaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends snr and c_id together and gets back only a Boolean, with no ByRef values to
        ''' update.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docservice.example/LandatorDBService/ChangeCustomer", RequestNamespace:="http://www.docservice.example/LandatorDBService", ResponseNamespace:="http://www.docservice.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangeCustomer(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal c_id As Integer) As Boolean
            Dim results() As Object = Me.Invoke("ChangeCustomer", New Object() {name, passwd, snr, c_id})
            ' Index 0 holds the service's Boolean, the only value in the response.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ChangeCustomerAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal c_id As Integer)
            Me.ChangeCustomerAsync(name, passwd, snr, c_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts ChangeCustomer without blocking. Its completion goes through
        ''' ChangeCustomerOperationCompleted to ChangeCustomerCompleted.
        ''' </summary>
        Public Overloads Sub ChangeCustomerAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal c_id As Integer, ByVal userState As Object)
            If (Me.ChangeCustomerOperationCompleted Is Nothing) Then
                Me.ChangeCustomerOperationCompleted = AddressOf Me.OnChangeCustomerOperationCompleted
            End If
            Me.InvokeAsync("ChangeCustomer", New Object() {name, passwd, snr, c_id}, Me.ChangeCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnChangeCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChangeCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds ChangeCustomerCompletedEventArgs from the framework's completion data.
                ' Handlers should check Error before reading the Boolean result.
                RaiseEvent ChangeCustomerCompleted(Me, New ChangeCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
