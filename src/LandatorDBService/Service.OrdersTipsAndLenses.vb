' Client-side proxy methods that call remote SOAP operations: DeletePartBestandData, reading and
' updating CamList arrays for orders, fetching a book list, fetching tip IDs and tip texts,
' getting SNr suggestions, and SetLensVersion2. Each operation has a blocking method that passes
' its arguments to the inherited Invoke and unpacks the returned object array. Each also has a
' pair of Async overloads that start the same call through InvokeAsync. On the async path, each
' operation has one completion callback, created on first use, which turns the base class's
' InvokeCompletedEventArgs into an event for that operation. Async callers get their results,
' including any returned arrays or serial numbers, only through those completed events.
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
        ''' Document/literal binding with wrapped parameters. The request and the response each
        ''' travel inside one element named after the operation, and the parameter names below
        ''' become its child element names. Renaming a parameter therefore changes the wire format
        ''' the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/DeletePartBestandData", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeletePartBestandData(ByVal uname As String, ByVal passwd As String, ByVal part_id As Integer) As Boolean
            ' Invoke finds this class's method by the given name to read its SOAP metadata. The
            ' string must match the method name exactly, and the array must list the arguments in
            ' declaration order. A server fault surfaces here as an exception, not as a False
            ' result.
            Dim results() As Object = Me.Invoke("DeletePartBestandData", New Object() {uname, passwd, part_id})
            ' With no ByRef parameters, the response holds only the return value, at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state, so the completed event's
        ''' UserState will be Nothing.
        ''' </summary>
        Public Overloads Sub DeletePartBestandDataAsync(ByVal uname As String, ByVal passwd As String, ByVal part_id As Integer)
            Me.DeletePartBestandDataAsync(uname, passwd, part_id, Nothing)
        End Sub
        
        Public Overloads Sub DeletePartBestandDataAsync(ByVal uname As String, ByVal passwd As String, ByVal part_id As Integer, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in a field. Later calls,
            ' from any of the async overloads, reuse the same callback instead of allocating a new
            ' delegate each time.
            If (Me.DeletePartBestandDataOperationCompleted Is Nothing) Then
                Me.DeletePartBestandDataOperationCompleted = AddressOf Me.OnDeletePartBestandDataOperationCompleted
            End If
            ' Returns at once. The base class runs the request and later posts the completion
            ' callback to the synchronization context captured at this call. A userState other
            ' than Nothing must differ from those of calls still pending on this instance, because
            ' the base class tracks outstanding calls by it.
            Me.InvokeAsync("DeletePartBestandData", New Object() {uname, passwd, part_id}, Me.DeletePartBestandDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an async call finishes. arg is the InvokeCompletedEventArgs that the base
        ''' class built for that call.
        ''' </summary>
        Private Sub OnDeletePartBestandDataOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing when no handler is attached. The check
            ' skips building event arguments that nobody would read.
            If (Not (Me.DeletePartBestandDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array, any error, the cancelled flag and the user state are passed
                ' on unchanged. A failed call arrives here with Error set instead of throwing.
                RaiseEvent DeletePartBestandDataCompleted(Me, New DeletePartBestandDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CamList goes both ways. The array the caller passes is sent in the request, and the
        ''' array in the response replaces it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/GetOrderCamListFromCustomer", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrderCamListFromCustomer(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByRef CamList() As clsCamForList) As Boolean
            ' The argument order name, passwd, c_id, CamList matches the parameter list, which the
            ' metadata maps position by position to request elements.
            Dim results() As Object = Me.Invoke("GetOrderCamListFromCustomer", New Object() {name, passwd, c_id, CamList})
            ' Out and ByRef values follow the return value in the results array, so results(1)
            ' holds the returned CamList. The caller's variable is reassigned to the response's
            ' array; the old array is not filled in place.
            CamList = CType(results(1),clsCamForList())
            ' results(0) is the Boolean return value. It is read only after the ByRef value has
            ' been copied back.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' CamList is ByVal here, so the async path cannot write the returned list back to the
        ''' caller's variable. The new list is available only through
        ''' GetOrderCamListFromCustomerCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetOrderCamListFromCustomerAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal CamList() As clsCamForList)
            Me.GetOrderCamListFromCustomerAsync(name, passwd, c_id, CamList, Nothing)
        End Sub
        
        Public Overloads Sub GetOrderCamListFromCustomerAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal CamList() As clsCamForList, ByVal userState As Object)
            If (Me.GetOrderCamListFromCustomerOperationCompleted Is Nothing) Then
                Me.GetOrderCamListFromCustomerOperationCompleted = AddressOf Me.OnGetOrderCamListFromCustomerOperationCompleted
            End If
            ' Same argument layout as the blocking call, because both use the same operation
            ' metadata.
            Me.InvokeAsync("GetOrderCamListFromCustomer", New Object() {name, passwd, c_id, CamList}, Me.GetOrderCamListFromCustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' One callback serves every pending GetOrderCamListFromCustomer call. The userState
        ''' carried in the event arguments tells the calls apart.
        ''' </summary>
        Private Sub OnGetOrderCamListFromCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOrderCamListFromCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOrderCamListFromCustomerCompleted(Me, New GetOrderCamListFromCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a customer id together with an Integer array. It gets an Integer array back in the
        ''' same parameter, plus a Boolean result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/SetOrderCamListToCustomer", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetOrderCamListToCustomer(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByRef CamList() As Integer) As Boolean
            ' The outgoing CamList is the caller's current array. Whatever it holds at call time
            ' is what the server receives.
            Dim results() As Object = Me.Invoke("SetOrderCamListToCustomer", New Object() {name, passwd, c_id, CamList})
            ' results(1) replaces CamList with the server's Integer array, which may differ from
            ' the one sent.
            CamList = CType(results(1),Integer())
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SetOrderCamListToCustomerAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal CamList() As Integer)
            Me.SetOrderCamListToCustomerAsync(name, passwd, c_id, CamList, Nothing)
        End Sub
        
        Public Overloads Sub SetOrderCamListToCustomerAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal CamList() As Integer, ByVal userState As Object)
            If (Me.SetOrderCamListToCustomerOperationCompleted Is Nothing) Then
                Me.SetOrderCamListToCustomerOperationCompleted = AddressOf Me.OnSetOrderCamListToCustomerOperationCompleted
            End If
            ' The CamList passed here is only sent. Any array the server returns lands in the
            ' completed event's results.
            Me.InvokeAsync("SetOrderCamListToCustomer", New Object() {name, passwd, c_id, CamList}, Me.SetOrderCamListToCustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetOrderCamListToCustomerCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnSetOrderCamListToCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetOrderCamListToCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetOrderCamListToCustomerCompleted(Me, New SetOrderCamListToCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike SetOrderCamListToCustomer, this takes no customer id, so the request carries only
        ''' the credentials and the CamList array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/SetOrderCamListToNull", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetOrderCamListToNull(ByVal name As String, ByVal passwd As String, ByRef CamList() As Integer) As Boolean
            ' Three-element argument array (name, passwd, CamList), matching the parameter order.
            Dim results() As Object = Me.Invoke("SetOrderCamListToNull", New Object() {name, passwd, CamList})
            ' Index 1 again, because the Boolean return value takes index 0.
            CamList = CType(results(1),Integer())
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SetOrderCamListToNullAsync(ByVal name As String, ByVal passwd As String, ByVal CamList() As Integer)
            Me.SetOrderCamListToNullAsync(name, passwd, CamList, Nothing)
        End Sub
        
        Public Overloads Sub SetOrderCamListToNullAsync(ByVal name As String, ByVal passwd As String, ByVal CamList() As Integer, ByVal userState As Object)
            If (Me.SetOrderCamListToNullOperationCompleted Is Nothing) Then
                Me.SetOrderCamListToNullOperationCompleted = AddressOf Me.OnSetOrderCamListToNullOperationCompleted
            End If
            ' The returned array is not copied back to the caller's CamList; it reaches the caller
            ' only through the completed event.
            Me.InvokeAsync("SetOrderCamListToNull", New Object() {name, passwd, CamList}, Me.SetOrderCamListToNullOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetOrderCamListToNullCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnSetOrderCamListToNullOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetOrderCamListToNullCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetOrderCamListToNullCompleted(Me, New SetOrderCamListToNullCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as SetOrderCamListToNull: credentials plus a ByRef Integer array in, a
        ''' Boolean result out, and the array replaced from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/SetOrderCamListOrderFinishedDate", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetOrderCamListOrderFinishedDate(ByVal name As String, ByVal passwd As String, ByRef CamList() As Integer) As Boolean
            ' Sends name, passwd and CamList in that order.
            Dim results() As Object = Me.Invoke("SetOrderCamListOrderFinishedDate", New Object() {name, passwd, CamList})
            ' The caller's CamList is reassigned before the Boolean is returned, so it is updated
            ' even when the result is False.
            CamList = CType(results(1),Integer())
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SetOrderCamListOrderFinishedDateAsync(ByVal name As String, ByVal passwd As String, ByVal CamList() As Integer)
            Me.SetOrderCamListOrderFinishedDateAsync(name, passwd, CamList, Nothing)
        End Sub
        
        Public Overloads Sub SetOrderCamListOrderFinishedDateAsync(ByVal name As String, ByVal passwd As String, ByVal CamList() As Integer, ByVal userState As Object)
            If (Me.SetOrderCamListOrderFinishedDateOperationCompleted Is Nothing) Then
                Me.SetOrderCamListOrderFinishedDateOperationCompleted = AddressOf Me.OnSetOrderCamListOrderFinishedDateOperationCompleted
            End If
            ' Sends the same three values as the blocking call. The returned array is delivered
            ' only through the completed event.
            Me.InvokeAsync("SetOrderCamListOrderFinishedDate", New Object() {name, passwd, CamList}, Me.SetOrderCamListOrderFinishedDateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetOrderCamListOrderFinishedDateCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnSetOrderCamListOrderFinishedDateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetOrderCamListOrderFinishedDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetOrderCamListOrderFinishedDateCompleted(Me, New SetOrderCamListOrderFinishedDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' book_list comes third and c_id last, unlike the CamList operations, where the id comes
        ''' before the array. The argument array must follow this order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/GetBookList", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBookList(ByVal name As String, ByVal passwd As String, ByRef book_list() As clsBookItem, ByVal c_id As Integer) As Boolean
            ' Argument order: name, passwd, book_list, c_id.
            Dim results() As Object = Me.Invoke("GetBookList", New Object() {name, passwd, book_list, c_id})
            ' results(1) is book_list even though c_id follows it in the request. Only the return
            ' value and the ByRef values come back, so the ByVal c_id has no slot in the response.
            book_list = CType(results(1),clsBookItem())
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state. book_list is ByVal here, so the list the server
        ''' returns reaches the caller only through the completed event.
        ''' </summary>
        Public Overloads Sub GetBookListAsync(ByVal name As String, ByVal passwd As String, ByVal book_list() As clsBookItem, ByVal c_id As Integer)
            Me.GetBookListAsync(name, passwd, book_list, c_id, Nothing)
        End Sub
        
        Public Overloads Sub GetBookListAsync(ByVal name As String, ByVal passwd As String, ByVal book_list() As clsBookItem, ByVal c_id As Integer, ByVal userState As Object)
            If (Me.GetBookListOperationCompleted Is Nothing) Then
                Me.GetBookListOperationCompleted = AddressOf Me.OnGetBookListOperationCompleted
            End If
            ' The book_list passed in is sent as part of the request, just as in the blocking
            ' call.
            Me.InvokeAsync("GetBookList", New Object() {name, passwd, book_list, c_id}, Me.GetBookListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetBookListCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetBookListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBookListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBookListCompleted(Me, New GetBookListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no credentials. The version string, highest known tip id, language and app type go
        ''' out, and a single String comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/GetNewTipIDs", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNewTipIDs(ByVal strVersion As String, ByVal iHighestTipID As Integer, ByVal language As String, ByVal app_type As Integer) As String
            ' Four arguments, in parameter order.
            Dim results() As Object = Me.Invoke("GetNewTipIDs", New Object() {strVersion, iHighestTipID, language, app_type})
            ' The String return value is the only value in the response, at index 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetNewTipIDsAsync(ByVal strVersion As String, ByVal iHighestTipID As Integer, ByVal language As String, ByVal app_type As Integer)
            Me.GetNewTipIDsAsync(strVersion, iHighestTipID, language, app_type, Nothing)
        End Sub
        
        Public Overloads Sub GetNewTipIDsAsync(ByVal strVersion As String, ByVal iHighestTipID As Integer, ByVal language As String, ByVal app_type As Integer, ByVal userState As Object)
            If (Me.GetNewTipIDsOperationCompleted Is Nothing) Then
                Me.GetNewTipIDsOperationCompleted = AddressOf Me.OnGetNewTipIDsOperationCompleted
            End If
            ' The result String is delivered through GetNewTipIDsCompletedEventArgs.
            Me.InvokeAsync("GetNewTipIDs", New Object() {strVersion, iHighestTipID, language, app_type}, Me.GetNewTipIDsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetNewTipIDsCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetNewTipIDsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetNewTipIDsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetNewTipIDsCompleted(Me, New GetNewTipIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends GetNewTipIDs with three trailing values. Because it is a separately named
        ''' operation, both calls exist side by side, each with its own argument layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/GetNewTipIDsV2", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNewTipIDsV2(ByVal strVersion As String, ByVal iHighestTipID As Integer, ByVal language As String, ByVal app_type As Integer, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String) As String
            ' Seven elements. iSn, iDeviceType and strSoftwareVersion follow the four values
            ' shared with GetNewTipIDs, in parameter order.
            Dim results() As Object = Me.Invoke("GetNewTipIDsV2", New Object() {strVersion, iHighestTipID, language, app_type, iSn, iDeviceType, strSoftwareVersion})
            ' As in GetNewTipIDs, the single String result sits at index 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all seven values with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetNewTipIDsV2Async(ByVal strVersion As String, ByVal iHighestTipID As Integer, ByVal language As String, ByVal app_type As Integer, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String)
            Me.GetNewTipIDsV2Async(strVersion, iHighestTipID, language, app_type, iSn, iDeviceType, strSoftwareVersion, Nothing)
        End Sub
        
        Public Overloads Sub GetNewTipIDsV2Async(ByVal strVersion As String, ByVal iHighestTipID As Integer, ByVal language As String, ByVal app_type As Integer, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String, ByVal userState As Object)
            If (Me.GetNewTipIDsV2OperationCompleted Is Nothing) Then
                Me.GetNewTipIDsV2OperationCompleted = AddressOf Me.OnGetNewTipIDsV2OperationCompleted
            End If
            ' The argument array must match the blocking call's seven-element order, since both
            ' map to the same operation.
            Me.InvokeAsync("GetNewTipIDsV2", New Object() {strVersion, iHighestTipID, language, app_type, iSn, iDeviceType, strSoftwareVersion}, Me.GetNewTipIDsV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetNewTipIDsV2Completed only when a handler is attached.
        ''' </summary>
        Private Sub OnGetNewTipIDsV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetNewTipIDsV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetNewTipIDsV2Completed(Me, New GetNewTipIDsV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches text by tip id, language and app type, with no credentials. The result is a
        ''' String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/GetTipText", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTipText(ByVal iTipID As Integer, ByVal language As String, ByVal app_type As Integer) As String
            ' Three arguments, in parameter order.
            Dim results() As Object = Me.Invoke("GetTipText", New Object() {iTipID, language, app_type})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetTipTextAsync(ByVal iTipID As Integer, ByVal language As String, ByVal app_type As Integer)
            Me.GetTipTextAsync(iTipID, language, app_type, Nothing)
        End Sub
        
        Public Overloads Sub GetTipTextAsync(ByVal iTipID As Integer, ByVal language As String, ByVal app_type As Integer, ByVal userState As Object)
            If (Me.GetTipTextOperationCompleted Is Nothing) Then
                Me.GetTipTextOperationCompleted = AddressOf Me.OnGetTipTextOperationCompleted
            End If
            ' The text comes back through GetTipTextCompletedEventArgs.
            Me.InvokeAsync("GetTipText", New Object() {iTipID, language, app_type}, Me.GetTipTextOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetTipTextCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetTipTextOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTipTextCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTipTextCompleted(Me, New GetTipTextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds iSn, iDeviceType and strSoftwareVersion after the original three arguments of
        ''' GetTipText.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/GetTipTextV2", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTipTextV2(ByVal iTipID As Integer, ByVal language As String, ByVal app_type As Integer, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String) As String
            ' Six arguments. The order here must match the parameter list.
            Dim results() As Object = Me.Invoke("GetTipTextV2", New Object() {iTipID, language, app_type, iSn, iDeviceType, strSoftwareVersion})
            ' The String result is read from index 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all six values with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetTipTextV2Async(ByVal iTipID As Integer, ByVal language As String, ByVal app_type As Integer, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String)
            Me.GetTipTextV2Async(iTipID, language, app_type, iSn, iDeviceType, strSoftwareVersion, Nothing)
        End Sub
        
        Public Overloads Sub GetTipTextV2Async(ByVal iTipID As Integer, ByVal language As String, ByVal app_type As Integer, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String, ByVal userState As Object)
            If (Me.GetTipTextV2OperationCompleted Is Nothing) Then
                Me.GetTipTextV2OperationCompleted = AddressOf Me.OnGetTipTextV2OperationCompleted
            End If
            ' Same six-element layout as the blocking call.
            Me.InvokeAsync("GetTipTextV2", New Object() {iTipID, language, app_type, iSn, iDeviceType, strSoftwareVersion}, Me.GetTipTextV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetTipTextV2Completed only when a handler is attached.
        ''' </summary>
        Private Sub OnGetTipTextV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTipTextV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTipTextV2Completed(Me, New GetTipTextV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub with a ByRef Integer. The current Suggested_SNr is sent in the request, and the
        ''' server's value replaces it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/GetSNrSuggestion", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GetSNrSuggestion(ByVal SicherheitsCode As String, ByRef Suggested_SNr As Integer)
            ' Suggested_SNr is sent even though the call exists to obtain it, because ByRef
            ' parameters are serialized on the way out too.
            Dim results() As Object = Me.Invoke("GetSNrSuggestion", New Object() {SicherheitsCode, Suggested_SNr})
            ' With no return value, the ByRef parameter is the first value in the response, so it
            ' is read from index 0 rather than 1.
            Suggested_SNr = CType(results(0),Integer)
        End Sub
        
        ''' <summary>
        ''' This Suggested_SNr is ByVal and only sent. The suggested number reaches the caller
        ''' through GetSNrSuggestionCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetSNrSuggestionAsync(ByVal SicherheitsCode As String, ByVal Suggested_SNr As Integer)
            Me.GetSNrSuggestionAsync(SicherheitsCode, Suggested_SNr, Nothing)
        End Sub
        
        Public Overloads Sub GetSNrSuggestionAsync(ByVal SicherheitsCode As String, ByVal Suggested_SNr As Integer, ByVal userState As Object)
            If (Me.GetSNrSuggestionOperationCompleted Is Nothing) Then
                Me.GetSNrSuggestionOperationCompleted = AddressOf Me.OnGetSNrSuggestionOperationCompleted
            End If
            ' Sends SicherheitsCode and Suggested_SNr in the same order as the blocking call.
            Me.InvokeAsync("GetSNrSuggestion", New Object() {SicherheitsCode, Suggested_SNr}, Me.GetSNrSuggestionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetSNrSuggestionCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetSNrSuggestionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSNrSuggestionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSNrSuggestionCompleted(Me, New GetSNrSuggestionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same contract as GetSNrSuggestion but a separately named operation. Switching between
        ''' the two changes only the operation name and the completed event used.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/GetSNrSuggestionA3", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GetSNrSuggestionA3(ByVal SicherheitsCode As String, ByRef Suggested_SNr As Integer)
            ' Two arguments, SicherheitsCode then Suggested_SNr.
            Dim results() As Object = Me.Invoke("GetSNrSuggestionA3", New Object() {SicherheitsCode, Suggested_SNr})
            ' Index 0 for the same reason as GetSNrSuggestion: a Sub has no return value ahead of
            ' the ByRef slot.
            Suggested_SNr = CType(results(0),Integer)
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetSNrSuggestionA3Async(ByVal SicherheitsCode As String, ByVal Suggested_SNr As Integer)
            Me.GetSNrSuggestionA3Async(SicherheitsCode, Suggested_SNr, Nothing)
        End Sub
        
        Public Overloads Sub GetSNrSuggestionA3Async(ByVal SicherheitsCode As String, ByVal Suggested_SNr As Integer, ByVal userState As Object)
            If (Me.GetSNrSuggestionA3OperationCompleted Is Nothing) Then
                Me.GetSNrSuggestionA3OperationCompleted = AddressOf Me.OnGetSNrSuggestionA3OperationCompleted
            End If
            ' The suggested number comes back only through GetSNrSuggestionA3CompletedEventArgs.
            Me.InvokeAsync("GetSNrSuggestionA3", New Object() {SicherheitsCode, Suggested_SNr}, Me.GetSNrSuggestionA3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetSNrSuggestionA3Completed only when a handler is attached.
        ''' </summary>
        Private Sub OnGetSNrSuggestionA3OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSNrSuggestionA3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSNrSuggestionA3Completed(Me, New GetSNrSuggestionA3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer and also updates SNr by reference, so both values come from one
        ''' response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/SetLensVersion2", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLensVersion2(ByVal SicherheitsCode As String, ByRef SNr As Integer) As Integer
            ' Sends SicherheitsCode and the current SNr.
            Dim results() As Object = Me.Invoke("SetLensVersion2", New Object() {SicherheitsCode, SNr})
            ' If the response array is {r, s}, SNr becomes s and the function returns r. The ByRef
            ' copy happens before the return.
            SNr = CType(results(1),Integer)
            ' The Integer result is at index 0 because the return value always comes first when
            ' the operation has one.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SetLensVersion2Async(ByVal SicherheitsCode As String, ByVal SNr As Integer)
            Me.SetLensVersion2Async(SicherheitsCode, SNr, Nothing)
        End Sub
        
        Public Overloads Sub SetLensVersion2Async(ByVal SicherheitsCode As String, ByVal SNr As Integer, ByVal userState As Object)
            If (Me.SetLensVersion2OperationCompleted Is Nothing) Then
                Me.SetLensVersion2OperationCompleted = AddressOf Me.OnSetLensVersion2OperationCompleted
            End If
            ' Both the Integer result and the new SNr arrive only in the completed event's
            ' results.
            Me.InvokeAsync("SetLensVersion2", New Object() {SicherheitsCode, SNr}, Me.SetLensVersion2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetLensVersion2Completed only when a handler is attached.
        ''' </summary>
        Private Sub OnSetLensVersion2OperationCompleted(ByVal arg As Object)
            If (Not (Me.SetLensVersion2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetLensVersion2Completed(Me, New SetLensVersion2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
