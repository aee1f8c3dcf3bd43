' Each remote database operation gets a client-side SOAP call inside one part of the Service proxy
' class. Each synchronous function packs its arguments into an object array in the order the SOAP
' message expects, blocks in Invoke, copies any ByRef outputs back from the returned array and
' returns the Boolean found at index 0. Each asynchronous operation has a short overload that
' passes Nothing as userState, a full overload that creates a completion delegate on first use and
' calls InvokeAsync, and a private callback that turns the framework's InvokeCompletedEventArgs
' into a typed Completed event. Async results and errors reach callers through those events, not
' through the ByVal arguments.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace LandatorDBService
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub GetLandatorListAsync(ByVal name As String, ByVal passwd As String, ByVal landator_list() As clsLandatorListItem, ByVal FilsterStart As Integer, ByVal FilterEnd As Integer, ByVal DistributorID As Integer, ByVal readyFilter As Boolean)
            ' Convenience overload. With userState Nothing, a completed event cannot be matched to
            ' this particular call, and CancelAsync cannot single it out.
            Me.GetLandatorListAsync(name, passwd, landator_list, FilsterStart, FilterEnd, DistributorID, readyFilter, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLandatorListAsync(ByVal name As String, ByVal passwd As String, ByVal landator_list() As clsLandatorListItem, ByVal FilsterStart As Integer, ByVal FilterEnd As Integer, ByVal DistributorID As Integer, ByVal readyFilter As Boolean, ByVal userState As Object)
            ' The completion delegate is built on the first async GetLandatorList call and reused
            ' by every later one on this proxy instance, so the check only avoids re-creating it.
            If (Me.GetLandatorListOperationCompleted Is Nothing) Then
                Me.GetLandatorListOperationCompleted = AddressOf Me.OnGetLandatorListOperationCompleted
            End If
            ' The array must list values in the parameter order of the GetLandatorList SOAP
            ' method, because they are mapped to message elements by position. InvokeAsync returns
            ' at once. The callback is later posted to the synchronization context that was
            ' current at this call, such as the UI thread of a forms application.
            Me.InvokeAsync("GetLandatorList", New Object() {name, passwd, landator_list, FilsterStart, FilterEnd, DistributorID, readyFilter}, Me.GetLandatorListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion object once the GetLandatorList request has
        ''' finished, failed or been cancelled.
        ''' </summary>
        Private Sub OnGetLandatorListOperationCompleted(ByVal arg As Object)
            ' GetLandatorListCompletedEvent is the hidden delegate field VB keeps for the
            ' GetLandatorListCompleted event. It is Nothing while no handler is attached, and in
            ' that case the outcome is dropped without building event args.
            If (Not (Me.GetLandatorListCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands the callback an InvokeCompletedEventArgs typed as Object, and
                ' the cast restores that type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the same array a synchronous Invoke would return: the return value
                ' first, then the ByRef values. If the call threw, Error is set instead, so
                ' handlers should test Error and Cancelled before reading results.
                RaiseEvent GetLandatorListCompleted(Me, New GetLandatorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/LandatorDBService/GetLandatorList2", RequestNamespace:="http://www.vendor.example/LandatorDBService", ResponseNamespace:="http://www.vendor.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLandatorList2(ByVal name As String, ByVal passwd As String, ByRef landator_list() As clsLandatorListItem, ByVal FilsterStart As Integer, ByVal FilterEnd As Integer, ByVal c_id As String, ByVal readyFilter As Boolean) As Boolean
            ' Invoke blocks until the response arrives. It throws, for example SoapException on a
            ' server fault or WebException on a transport failure, instead of returning False.
            ' landator_list is sent in the request as well as received.
            Dim results() As Object = Me.Invoke("GetLandatorList2", New Object() {name, passwd, landator_list, FilsterStart, FilterEnd, c_id, readyFilter})
            ' landator_list is the only ByRef parameter, so it sits at results(1). The caller's
            ' array variable is replaced by the deserialized array rather than filled in place.
            landator_list = CType(results(1),clsLandatorListItem())
            ' The remote method's Boolean result is at index 0, ahead of the ByRef outputs.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLandatorList2Async(ByVal name As String, ByVal passwd As String, ByVal landator_list() As clsLandatorListItem, ByVal FilsterStart As Integer, ByVal FilterEnd As Integer, ByVal c_id As String, ByVal readyFilter As Boolean)
            ' Mirrors the GetLandatorListAsync pair, but c_id is a String where that pair has an
            ' Integer DistributorID, and the call goes to the separate GetLandatorList2 operation.
            Me.GetLandatorList2Async(name, passwd, landator_list, FilsterStart, FilterEnd, c_id, readyFilter, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLandatorList2Async(ByVal name As String, ByVal passwd As String, ByVal landator_list() As clsLandatorListItem, ByVal FilsterStart As Integer, ByVal FilterEnd As Integer, ByVal c_id As String, ByVal readyFilter As Boolean, ByVal userState As Object)
            ' Created once per proxy instance and then shared by all GetLandatorList2Async calls.
            If (Me.GetLandatorList2OperationCompleted Is Nothing) Then
                Me.GetLandatorList2OperationCompleted = AddressOf Me.OnGetLandatorList2OperationCompleted
            End If
            ' Keeps the argument order of the synchronous GetLandatorList2 above. Changing one
            ' order without the other would shift values into the wrong SOAP elements. Here
            ' landator_list is only sent, and the server's list comes back in the event.
            Me.InvokeAsync("GetLandatorList2", New Object() {name, passwd, landator_list, FilsterStart, FilterEnd, c_id, readyFilter}, Me.GetLandatorList2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on completion of a GetLandatorList2 request. Nothing is raised when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OnGetLandatorList2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLandatorList2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This follows the GetLandatorList pattern: the returned list is in Results, and the
                ' error state is passed on unchanged.
                RaiseEvent GetLandatorList2Completed(Me, New GetLandatorList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/LandatorDBService/GetCamSums", RequestNamespace:="http://www.vendor.example/LandatorDBService", ResponseNamespace:="http://www.vendor.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCamSums(ByVal name As String, ByVal passwd As String, ByRef retail As String, ByRef dealer As String, ByVal sn As Integer, ByVal c_id As Integer, ByVal landator_ready_price As String) As Boolean
            ' retail and dealer are sent with whatever values the caller holds and then
            ' overwritten by the server's values. sn, c_id and landator_ready_price are inputs
            ' only.
            Dim results() As Object = Me.Invoke("GetCamSums", New Object() {name, passwd, retail, dealer, sn, c_id, landator_ready_price})
            ' The ByRef parameters appear in the order retail, dealer, so the array is {return,
            ' retail, dealer}, and index 1 is retail.
            retail = CType(results(1),String)
            ' Index 2 is dealer. Reordering the two ByRef parameters in the signature would swap
            ' which variable receives which string.
            dealer = CType(results(2),String)
            ' The Boolean outcome is read last, after both strings have been copied back. Both
            ' strings are therefore updated even when the call returns False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCamSumsAsync(ByVal name As String, ByVal passwd As String, ByVal retail As String, ByVal dealer As String, ByVal sn As Integer, ByVal c_id As Integer, ByVal landator_ready_price As String)
            ' The async form takes retail and dealer ByVal, so the caller's variables never
            ' change. The two strings must be read from the GetCamSumsCompleted event's results,
            ' at the same indexes 1 and 2.
            Me.GetCamSumsAsync(name, passwd, retail, dealer, sn, c_id, landator_ready_price, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCamSumsAsync(ByVal name As String, ByVal passwd As String, ByVal retail As String, ByVal dealer As String, ByVal sn As Integer, ByVal c_id As Integer, ByVal landator_ready_price As String, ByVal userState As Object)
            If (Me.GetCamSumsOperationCompleted Is Nothing) Then
                Me.GetCamSumsOperationCompleted = AddressOf Me.OnGetCamSumsOperationCompleted
            End If
            ' The argument order matches the synchronous GetCamSums. The shared delegate set just
            ' above routes completion to OnGetCamSumsOperationCompleted.
            Me.InvokeAsync("GetCamSums", New Object() {name, passwd, retail, dealer, sn, c_id, landator_ready_price}, Me.GetCamSumsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the outcome in GetCamSumsCompletedEventArgs, which receives the full Results array
        ''' with the return value and both strings.
        ''' </summary>
        Private Sub OnGetCamSumsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCamSumsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCamSumsCompleted(Me, New GetCamSumsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/LandatorDBService/GenerateTran", RequestNamespace:="http://www.vendor.example/LandatorDBService", ResponseNamespace:="http://www.vendor.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GenerateTran(ByVal name As String, ByVal passwd As String, ByRef tran As String, ByVal c_id As Integer) As Boolean
            ' tran is an in/out value. Whatever the caller passes goes out in the request, and
            ' c_id is input only.
            Dim results() As Object = Me.Invoke("GenerateTran", New Object() {name, passwd, tran, c_id})
            ' tran is the only ByRef parameter, so results(1) holds the returned string, which
            ' replaces the caller's variable.
            tran = CType(results(1),String)
            ' The Boolean result is taken from index 0, after tran has already been overwritten.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GenerateTranAsync(ByVal name As String, ByVal passwd As String, ByVal tran As String, ByVal c_id As Integer)
            ' Passes Nothing as userState. The returned tran then arrives only through
            ' GenerateTranCompleted.
            Me.GenerateTranAsync(name, passwd, tran, c_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GenerateTranAsync(ByVal name As String, ByVal passwd As String, ByVal tran As String, ByVal c_id As Integer, ByVal userState As Object)
            If (Me.GenerateTranOperationCompleted Is Nothing) Then
                Me.GenerateTranOperationCompleted = AddressOf Me.OnGenerateTranOperationCompleted
            End If
            ' tran is passed ByVal here, so the caller's variable stays as it was. The new value
            ' must be read from the completed event.
            Me.InvokeAsync("GenerateTran", New Object() {name, passwd, tran, c_id}, Me.GenerateTranOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Skips all work when no handler is subscribed to GenerateTranCompleted. An unobserved
        ''' error is then lost silently.
        ''' </summary>
        Private Sub OnGenerateTranOperationCompleted(ByVal arg As Object)
            If (Not (Me.GenerateTranCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GenerateTranCompleted(Me, New GenerateTranCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/LandatorDBService/SetBookDate", RequestNamespace:="http://www.vendor.example/LandatorDBService", ResponseNamespace:="http://www.vendor.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetBookDate(ByVal name As String, ByVal passwd As String, ByVal tran As String) As Boolean
            ' SetBookDate has no ByRef parameters, so the result array contains only the return
            ' value.
            Dim results() As Object = Me.Invoke("SetBookDate", New Object() {name, passwd, tran})
            ' Index 0 is the only element read. A False here comes from the server's answer,
            ' because failures of the call itself throw from Invoke.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetBookDateAsync(ByVal name As String, ByVal passwd As String, ByVal tran As String)
            ' Short form of the async call, with no userState to tell calls apart.
            Me.SetBookDateAsync(name, passwd, tran, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetBookDateAsync(ByVal name As String, ByVal passwd As String, ByVal tran As String, ByVal userState As Object)
            If (Me.SetBookDateOperationCompleted Is Nothing) Then
                Me.SetBookDateOperationCompleted = AddressOf Me.OnSetBookDateOperationCompleted
            End If
            ' The same three values, in the same order as the synchronous call.
            Me.InvokeAsync("SetBookDate", New Object() {name, passwd, tran}, Me.SetBookDateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome as SetBookDateCompletedEventArgs, whose Results holds just the
        ''' Boolean.
        ''' </summary>
        Private Sub OnSetBookDateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetBookDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetBookDateCompleted(Me, New SetBookDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/LandatorDBService/GetServiceTextList", RequestNamespace:="http://www.vendor.example/LandatorDBService", ResponseNamespace:="http://www.vendor.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServiceTextList(ByVal name As String, ByVal passwd As String, ByRef service_text_list() As clsServiceText) As Boolean
            ' service_text_list is sent with its current contents and comes back replaced, and
            ' only the credentials are otherwise sent.
            Dim results() As Object = Me.Invoke("GetServiceTextList", New Object() {name, passwd, service_text_list})
            ' As the single ByRef parameter, the returned clsServiceText array is at results(1).
            service_text_list = CType(results(1),clsServiceText())
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetServiceTextListAsync(ByVal name As String, ByVal passwd As String, ByVal service_text_list() As clsServiceText)
            ' Convenience overload passing Nothing as userState.
            Me.GetServiceTextListAsync(name, passwd, service_text_list, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetServiceTextListAsync(ByVal name As String, ByVal passwd As String, ByVal service_text_list() As clsServiceText, ByVal userState As Object)
            If (Me.GetServiceTextListOperationCompleted Is Nothing) Then
                Me.GetServiceTextListOperationCompleted = AddressOf Me.OnGetServiceTextListOperationCompleted
            End If
            ' The list passed here is only sent. The server's list is available in
            ' GetServiceTextListCompleted.
            Me.InvokeAsync("GetServiceTextList", New Object() {name, passwd, service_text_list}, Me.GetServiceTextListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetServiceTextListCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetServiceTextListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetServiceTextListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetServiceTextListCompleted(Me, New GetServiceTextListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/LandatorDBService/GetOpenServiceList", RequestNamespace:="http://www.vendor.example/LandatorDBService", ResponseNamespace:="http://www.vendor.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOpenServiceList(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByRef hist_list() As clsServiceCase, ByVal all As Integer) As Boolean
            ' snr comes before hist_list in the request, but result indexes count only the return
            ' value and the ByRef parameters, so hist_list is still results(1). all is sent as an
            ' Integer, not a Boolean.
            Dim results() As Object = Me.Invoke("GetOpenServiceList", New Object() {name, passwd, snr, hist_list, all})
            ' The caller's hist_list variable is replaced by the deserialized clsServiceCase
            ' array.
            hist_list = CType(results(1),clsServiceCase())
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOpenServiceListAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal hist_list() As clsServiceCase, ByVal all As Integer)
            ' Forwards to the full overload with a Nothing userState.
            Me.GetOpenServiceListAsync(name, passwd, snr, hist_list, all, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOpenServiceListAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal hist_list() As clsServiceCase, ByVal all As Integer, ByVal userState As Object)
            If (Me.GetOpenServiceListOperationCompleted Is Nothing) Then
                Me.GetOpenServiceListOperationCompleted = AddressOf Me.OnGetOpenServiceListOperationCompleted
            End If
            ' The order snr, hist_list, all must match the synchronous GetOpenServiceList, or the
            ' Integers would land in the wrong elements.
            Me.InvokeAsync("GetOpenServiceList", New Object() {name, passwd, snr, hist_list, all}, Me.GetOpenServiceListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds GetOpenServiceListCompletedEventArgs from the framework's completion data when a
        ''' handler exists.
        ''' </summary>
        Private Sub OnGetOpenServiceListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOpenServiceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOpenServiceListCompleted(Me, New GetOpenServiceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/LandatorDBService/GetServiceCaseDetails", RequestNamespace:="http://www.vendor.example/LandatorDBService", ResponseNamespace:="http://www.vendor.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServiceCaseDetails(ByVal name As String, ByVal passwd As String, ByRef detail_list() As clsServiceCaseDetails, ByVal service_case_id As Integer) As Boolean
            ' detail_list goes out first among the ByRef values and service_case_id follows as
            ' input only. The server's details come back in place of the caller's array.
            Dim results() As Object = Me.Invoke("GetServiceCaseDetails", New Object() {name, passwd, detail_list, service_case_id})
            ' The only ByRef parameter, so it is read from results(1).
            detail_list = CType(results(1),clsServiceCaseDetails())
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetServiceCaseDetailsAsync(ByVal name As String, ByVal passwd As String, ByVal detail_list() As clsServiceCaseDetails, ByVal service_case_id As Integer)
            ' Passes Nothing as userState.
            Me.GetServiceCaseDetailsAsync(name, passwd, detail_list, service_case_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetServiceCaseDetailsAsync(ByVal name As String, ByVal passwd As String, ByVal detail_list() As clsServiceCaseDetails, ByVal service_case_id As Integer, ByVal userState As Object)
            If (Me.GetServiceCaseDetailsOperationCompleted Is Nothing) Then
                Me.GetServiceCaseDetailsOperationCompleted = AddressOf Me.OnGetServiceCaseDetailsOperationCompleted
            End If
            ' Keeps the synchronous order: credentials, detail_list, then service_case_id.
            Me.InvokeAsync("GetServiceCaseDetails", New Object() {name, passwd, detail_list, service_case_id}, Me.GetServiceCaseDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetServiceCaseDetailsCompleted only when it has subscribers.
        ''' </summary>
        Private Sub OnGetServiceCaseDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetServiceCaseDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetServiceCaseDetailsCompleted(Me, New GetServiceCaseDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/LandatorDBService/GetServiceCaseDetailsSn", RequestNamespace:="http://www.vendor.example/LandatorDBService", ResponseNamespace:="http://www.vendor.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServiceCaseDetailsSn(ByVal name As String, ByVal passwd As String, ByRef detail_list() As clsServiceCaseDetails, ByVal snr As Integer) As Boolean
            ' The request has the same shape as GetServiceCaseDetails, with snr in place of
            ' service_case_id. Both return clsServiceCaseDetails arrays through detail_list.
            Dim results() As Object = Me.Invoke("GetServiceCaseDetailsSn", New Object() {name, passwd, detail_list, snr})
            ' As in GetServiceCaseDetails, detail_list is at results(1) and replaces the caller's
            ' array.
            detail_list = CType(results(1),clsServiceCaseDetails())
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetServiceCaseDetailsSnAsync(ByVal name As String, ByVal passwd As String, ByVal detail_list() As clsServiceCaseDetails, ByVal snr As Integer)
            ' Short overload without a userState.
            Me.GetServiceCaseDetailsSnAsync(name, passwd, detail_list, snr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetServiceCaseDetailsSnAsync(ByVal name As String, ByVal passwd As String, ByVal detail_list() As clsServiceCaseDetails, ByVal snr As Integer, ByVal userState As Object)
            If (Me.GetServiceCaseDetailsSnOperationCompleted Is Nothing) Then
                Me.GetServiceCaseDetailsSnOperationCompleted = AddressOf Me.OnGetServiceCaseDetailsSnOperationCompleted
            End If
            ' Sent to the separate GetServiceCaseDetailsSn operation. Although the Integer
            ' argument has the same position as in GetServiceCaseDetails, the two operations must
            ' not be swapped.
            Me.InvokeAsync("GetServiceCaseDetailsSn", New Object() {name, passwd, detail_list, snr}, Me.GetServiceCaseDetailsSnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the result as GetServiceCaseDetailsSnCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetServiceCaseDetailsSnOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetServiceCaseDetailsSnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetServiceCaseDetailsSnCompleted(Me, New GetServiceCaseDetailsSnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/LandatorDBService/UpdateImageData", RequestNamespace:="http://www.vendor.example/LandatorDBService", ResponseNamespace:="http://www.vendor.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateImageData(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByVal snr As Integer) As Boolean
            ' Takes only ByVal inputs, so the Boolean at results(0) is the only output. Both
            ' Integer IDs are sent unchanged.
            Dim results() As Object = Me.Invoke("UpdateImageData", New Object() {name, passwd, service_case_id, snr})
            ' Returns the server's Boolean answer. Transport and SOAP faults have already thrown
            ' from Invoke.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateImageDataAsync(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByVal snr As Integer)
            ' Passes Nothing as userState.
            Me.UpdateImageDataAsync(name, passwd, service_case_id, snr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateImageDataAsync(ByVal name As String, ByVal passwd As String, ByVal service_case_id As Integer, ByVal snr As Integer, ByVal userState As Object)
            If (Me.UpdateImageDataOperationCompleted Is Nothing) Then
                Me.UpdateImageDataOperationCompleted = AddressOf Me.OnUpdateImageDataOperationCompleted
            End If
            ' The argument order service_case_id then snr matches the synchronous UpdateImageData.
            ' Swapping the two Integers would not fail to compile, but would send the values to
            ' the wrong elements.
            Me.InvokeAsync("UpdateImageData", New Object() {name, passwd, service_case_id, snr}, Me.UpdateImageDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises UpdateImageDataCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnUpdateImageDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateImageDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateImageDataCompleted(Me, New UpdateImageDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/LandatorDBService/DeleteImageTempData", RequestNamespace:="http://www.vendor.example/LandatorDBService", ResponseNamespace:="http://www.vendor.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteImageTempData(ByVal name As String, ByVal passwd As String, ByVal snr As Integer) As Boolean
            ' A single Integer input besides the credentials, and only the Boolean comes back.
            Dim results() As Object = Me.Invoke("DeleteImageTempData", New Object() {name, passwd, snr})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteImageTempDataAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer)
            ' Short form with Nothing as userState.
            Me.DeleteImageTempDataAsync(name, passwd, snr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteImageTempDataAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal userState As Object)
            If (Me.DeleteImageTempDataOperationCompleted Is Nothing) Then
                Me.DeleteImageTempDataOperationCompleted = AddressOf Me.OnDeleteImageTempDataOperationCompleted
            End If
            ' The completion is delivered later through DeleteImageTempDataCompleted.
            Me.InvokeAsync("DeleteImageTempData", New Object() {name, passwd, snr}, Me.DeleteImageTempDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Drops the outcome when nobody listens to DeleteImageTempDataCompleted.
        ''' </summary>
        Private Sub OnDeleteImageTempDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteImageTempDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteImageTempDataCompleted(Me, New DeleteImageTempDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/LandatorDBService/AddServiceCaseEvent", RequestNamespace:="http://www.vendor.example/LandatorDBService", ResponseNamespace:="http://www.vendor.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddServiceCaseEvent(ByVal name As String, ByVal passwd As String, ByVal type As Integer, ByVal service_case_id As Integer, ByVal note As String) As Boolean
            ' type and service_case_id are Integers and note is a String. All are inputs, and only
            ' the Boolean returns.
            Dim results() As Object = Me.Invoke("AddServiceCaseEvent", New Object() {name, passwd, type, service_case_id, note})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddServiceCaseEventAsync(ByVal name As String, ByVal passwd As String, ByVal type As Integer, ByVal service_case_id As Integer, ByVal note As String)
            ' Forwards with Nothing as userState.
            Me.AddServiceCaseEventAsync(name, passwd, type, service_case_id, note, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddServiceCaseEventAsync(ByVal name As String, ByVal passwd As String, ByVal type As Integer, ByVal service_case_id As Integer, ByVal note As String, ByVal userState As Object)
            If (Me.AddServiceCaseEventOperationCompleted Is Nothing) Then
                Me.AddServiceCaseEventOperationCompleted = AddressOf Me.OnAddServiceCaseEventOperationCompleted
            End If
            ' The order type, service_case_id, note must match the synchronous
            ' AddServiceCaseEvent, since the two Integers are positional.
            Me.InvokeAsync("AddServiceCaseEvent", New Object() {name, passwd, type, service_case_id, note}, Me.AddServiceCaseEventOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AddServiceCaseEventCompleted with the framework's completion data.
        ''' </summary>
        Private Sub OnAddServiceCaseEventOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddServiceCaseEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddServiceCaseEventCompleted(Me, New AddServiceCaseEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/LandatorDBService/IsCameraInDB", RequestNamespace:="http://www.vendor.example/LandatorDBService", ResponseNamespace:="http://www.vendor.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsCameraInDB(ByVal name As String, ByVal passwd As String, ByVal sn As Integer) As Boolean
            ' Sends sn with the credentials. The Boolean at index 0 is the server's answer, and
            ' call failures throw rather than yielding False.
            Dim results() As Object = Me.Invoke("IsCameraInDB", New Object() {name, passwd, sn})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsCameraInDBAsync(ByVal name As String, ByVal passwd As String, ByVal sn As Integer)
            ' Passes Nothing as userState.
            Me.IsCameraInDBAsync(name, passwd, sn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsCameraInDBAsync(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal userState As Object)
            If (Me.IsCameraInDBOperationCompleted Is Nothing) Then
                Me.IsCameraInDBOperationCompleted = AddressOf Me.OnIsCameraInDBOperationCompleted
            End If
            ' The answer is read from IsCameraInDBCompleted.
            Me.InvokeAsync("IsCameraInDB", New Object() {name, passwd, sn}, Me.IsCameraInDBOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Like the other callbacks, this does nothing when no handler is attached. It forwards
        ''' Results, Error, Cancelled and UserState unchanged.
        ''' </summary>
        Private Sub OnIsCameraInDBOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsCameraInDBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsCameraInDBCompleted(Me, New IsCameraInDBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
