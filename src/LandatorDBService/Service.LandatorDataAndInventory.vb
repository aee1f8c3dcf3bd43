' Client-side proxy methods on SoapHttpClientProtocol that send SOAP requests for image records,
' data lists, a language list and inventory part data. Each operation has a blocking function that
' calls Invoke and unpacks the returned object array, and a pair of Async subs in which the
' shorter overload passes a Nothing userState to the longer one. The longer Async overload stores
' a callback delegate in a per-operation field the first time it runs and hands that delegate to
' InvokeAsync. When the request finishes, the matching private On...OperationCompleted handler
' wraps the outcome in an operation-specific event args object and raises the Completed event. In
' every blocking function here, results(0) holds the Boolean reply and any later entries hold the
' ByRef outputs in declaration order, so the blocking forms overwrite the caller's arguments while
' the Async forms leave them as they were.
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
        
        '''<remarks/>
        Public Overloads Sub SaveImageInDbAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal shortNote As String, ByVal fileName As String, ByVal service_case_id As Integer, ByVal data64 As String, ByVal userState As Object)
            ' The callback delegate is created only on the first async call and is then reused for
            ' every later SaveImageInDb request from this instance; if the field stayed Nothing,
            ' InvokeAsync would have no callback and the completion handler below would never run.
            If (Me.SaveImageInDbOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so completions are routed to the handler of
                ' the same proxy object that started the call.
                Me.SaveImageInDbOperationCompleted = AddressOf Me.OnSaveImageInDbOperationCompleted
            End If
            ' Values are serialized by position, so reordering this array changes which SOAP
            ' element each value fills. InvokeAsync returns at once, and userState travels with
            ' the request so a subscriber can tell overlapping calls apart.
            Me.InvokeAsync("SaveImageInDb", New Object() {name, passwd, snr, shortNote, fileName, service_case_id, data64}, Me.SaveImageInDbOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the InvokeAsync request ends, whether it succeeded, failed or was cancelled;
        ''' arg carries that outcome.
        ''' </summary>
        Private Sub OnSaveImageInDbOperationCompleted(ByVal arg As Object)
            ' SaveImageInDbCompletedEvent is the hidden delegate field that VB creates for the
            ' SaveImageInDbCompleted event. When no handler is attached, the outcome, including
            ' any Error, is dropped without allocating event args.
            If (Not (Me.SaveImageInDbCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds
                ' for calls started above; any other argument type would throw
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as received, so subscribers can tell a failed
                ' or cancelled call apart from a real result before they read Results.
                RaiseEvent SaveImageInDbCompleted(Me, New SaveImageInDbCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docscan.example/LandatorDBService/DeleteImageInDb", RequestNamespace:="http://www.docscan.example/LandatorDBService", ResponseNamespace:="http://www.docscan.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteImageInDb(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal index As Integer) As Boolean
            ' Invoke blocks the calling thread until the reply is parsed; a SOAP fault surfaces as
            ' a SoapException rather than as a False result.
            Dim results() As Object = Me.Invoke("DeleteImageInDb", New Object() {name, passwd, snr, index})
            ' With no ByRef parameters, the results array carries only the Boolean reply at index
            ' 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteImageInDbAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal index As Integer)
            ' Passing Nothing as userState means the completion event reports a Nothing UserState,
            ' and this call cannot be singled out later through CancelAsync.
            Me.DeleteImageInDbAsync(name, passwd, snr, index, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteImageInDbAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal index As Integer, ByVal userState As Object)
            ' Same one-time delegate setup as for SaveImageInDb; each operation keeps its own
            ' field, so callbacks never get mixed between operations.
            If (Me.DeleteImageInDbOperationCompleted Is Nothing) Then
                ' The delegate points at the DeleteImageInDb completion handler of this instance.
                Me.DeleteImageInDbOperationCompleted = AddressOf Me.OnDeleteImageInDbOperationCompleted
            End If
            ' snr and index are sent as given. The client checks no range, so a negative or
            ' unknown index is left for the server to answer. The Boolean reply reaches only
            ' DeleteImageInDbCompleted.
            Me.InvokeAsync("DeleteImageInDb", New Object() {name, passwd, snr, index}, Me.DeleteImageInDbOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for DeleteImageInDb requests, called with the outcome object
        ''' built by InvokeAsync.
        ''' </summary>
        Private Sub OnDeleteImageInDbOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is attached, as the other completion
            ' handlers in this class also do.
            If (Not (Me.DeleteImageInDbCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync passing InvokeCompletedEventArgs to its callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed on, so its index 0 holds the Boolean reply just
                ' as in the blocking DeleteImageInDb.
                RaiseEvent DeleteImageInDbCompleted(Me, New DeleteImageInDbCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docscan.example/LandatorDBService/GetLandatorDataList", RequestNamespace:="http://www.docscan.example/LandatorDBService", ResponseNamespace:="http://www.docscan.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLandatorDataList(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal service_case_id As Integer, ByRef data_list() As clsDataItemId) As Boolean
            ' data_list goes out in the request as well as coming back, so the caller's current
            ' array is serialized before the reply replaces it.
            Dim results() As Object = Me.Invoke("GetLandatorDataList", New Object() {name, passwd, snr, service_case_id, data_list})
            ' results(1) is the ByRef output and replaces the caller's array reference: with
            ' results = {True, items}, data_list ends up pointing at items. A Nothing entry casts
            ' to Nothing, so test data_list before indexing it.
            data_list = CType(results(1),clsDataItemId())
            ' The Boolean is read after the ByRef output is assigned, so data_list changes even
            ' when the function returns False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLandatorDataListAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal service_case_id As Integer, ByVal data_list() As clsDataItemId)
            ' The async form takes data_list by value, so the caller's array is never replaced.
            ' The returned list arrives only through GetLandatorDataListCompleted.
            Me.GetLandatorDataListAsync(name, passwd, snr, service_case_id, data_list, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLandatorDataListAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal service_case_id As Integer, ByVal data_list() As clsDataItemId, ByVal userState As Object)
            ' Lazily creates the GetLandatorDataList callback once per proxy instance.
            If (Me.GetLandatorDataListOperationCompleted Is Nothing) Then
                Me.GetLandatorDataListOperationCompleted = AddressOf Me.OnGetLandatorDataListOperationCompleted
            End If
            ' data_list is only serialized as input here; the reply's list is never written back
            ' to any caller variable.
            Me.InvokeAsync("GetLandatorDataList", New Object() {name, passwd, snr, service_case_id, data_list}, Me.GetLandatorDataListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of an asynchronous GetLandatorDataList request.
        ''' </summary>
        Private Sub OnGetLandatorDataListOperationCompleted(ByVal arg As Object)
            ' Without subscribers the returned list is discarded.
            If (Not (Me.GetLandatorDataListCompletedEvent) Is Nothing) Then
                ' Casts the callback argument to the type InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the same layout as the blocking call: the Boolean at index 0 and
                ' the list at index 1.
                RaiseEvent GetLandatorDataListCompleted(Me, New GetLandatorDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docscan.example/LandatorDBService/GetLandatorDataListAllCase", RequestNamespace:="http://www.docscan.example/LandatorDBService", ResponseNamespace:="http://www.docscan.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLandatorDataListAllCase(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByRef data_list_id() As clsDataItemId) As Boolean
            ' Unlike GetLandatorDataList, no service_case_id is sent, so only snr selects which
            ' entries come back.
            Dim results() As Object = Me.Invoke("GetLandatorDataListAllCase", New Object() {name, passwd, snr, data_list_id})
            ' results(1) replaces the caller's data_list_id reference, just as in
            ' GetLandatorDataList.
            data_list_id = CType(results(1),clsDataItemId())
            ' Returns the server's Boolean from index 0, after the output array has already been
            ' assigned.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLandatorDataListAllCaseAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal data_list_id() As clsDataItemId)
            ' data_list_id is taken by value, so the result arrives only through
            ' GetLandatorDataListAllCaseCompleted.
            Me.GetLandatorDataListAllCaseAsync(name, passwd, snr, data_list_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLandatorDataListAllCaseAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal data_list_id() As clsDataItemId, ByVal userState As Object)
            ' One-time creation of the callback for GetLandatorDataListAllCase.
            If (Me.GetLandatorDataListAllCaseOperationCompleted Is Nothing) Then
                Me.GetLandatorDataListAllCaseOperationCompleted = AddressOf Me.OnGetLandatorDataListAllCaseOperationCompleted
            End If
            ' Only name, passwd, snr and data_list_id are sent, matching the blocking form.
            Me.InvokeAsync("GetLandatorDataListAllCase", New Object() {name, passwd, snr, data_list_id}, Me.GetLandatorDataListAllCaseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetLandatorDataListAllCase.
        ''' </summary>
        Private Sub OnGetLandatorDataListAllCaseOperationCompleted(ByVal arg As Object)
            ' Does nothing when GetLandatorDataListAllCaseCompleted has no handlers.
            If (Not (Me.GetLandatorDataListAllCaseCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync passing InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event on this proxy with the outcome from InvokeAsync.
                RaiseEvent GetLandatorDataListAllCaseCompleted(Me, New GetLandatorDataListAllCaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docscan.example/LandatorDBService/GetLandatorData", RequestNamespace:="http://www.docscan.example/LandatorDBService", ResponseNamespace:="http://www.docscan.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLandatorData(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal index As Integer, ByRef fileName As String, ByRef data64 As String) As Boolean
            ' fileName and data64 go out with the caller's current values and are overwritten from
            ' the reply afterwards.
            Dim results() As Object = Me.Invoke("GetLandatorData", New Object() {name, passwd, snr, index, fileName, data64})
            ' Outputs follow declaration order: with results = {True, n, c}, fileName becomes n
            ' and data64 becomes c.
            fileName = CType(results(1),String)
            ' Overwrites data64 before the Boolean is read, so both ByRef strings change even on a
            ' False return.
            data64 = CType(results(2),String)
            ' Return value comes from index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLandatorDataAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal index As Integer, ByVal fileName As String, ByVal data64 As String)
            ' fileName and data64 are passed by value here, so the caller's variables stay as they
            ' were. The file name and Base64 content come back only in GetLandatorDataCompleted.
            Me.GetLandatorDataAsync(name, passwd, snr, index, fileName, data64, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLandatorDataAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal index As Integer, ByVal fileName As String, ByVal data64 As String, ByVal userState As Object)
            ' Creates the GetLandatorData callback only once and reuses it afterwards.
            If (Me.GetLandatorDataOperationCompleted Is Nothing) Then
                Me.GetLandatorDataOperationCompleted = AddressOf Me.OnGetLandatorDataOperationCompleted
            End If
            ' The fileName and data64 values sent here only fill the request.
            Me.InvokeAsync("GetLandatorData", New Object() {name, passwd, snr, index, fileName, data64}, Me.GetLandatorDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetLandatorData.
        ''' </summary>
        Private Sub OnGetLandatorDataOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless a handler has subscribed.
            If (Not (Me.GetLandatorDataCompletedEvent) Is Nothing) Then
                ' Casts arg to the type that InvokeAsync provides.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive Results unchanged, so fileName and data64 sit at indexes
                ' 1 and 2.
                RaiseEvent GetLandatorDataCompleted(Me, New GetLandatorDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docscan.example/LandatorDBService/GetLandatorDataId", RequestNamespace:="http://www.docscan.example/LandatorDBService", ResponseNamespace:="http://www.docscan.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLandatorDataId(ByVal name As String, ByVal passwd As String, ByVal id As Integer, ByRef fileName As String, ByRef data64 As String) As Boolean
            ' id alone selects the record here; no snr or index is sent, unlike GetLandatorData.
            Dim results() As Object = Me.Invoke("GetLandatorDataId", New Object() {name, passwd, id, fileName, data64})
            ' results(1) and results(2) follow the ByRef order fileName, data64, as in
            ' GetLandatorData.
            fileName = CType(results(1),String)
            ' Assigned before the Boolean is read, so data64 changes even when False comes back.
            data64 = CType(results(2),String)
            ' Index 0 holds the Boolean reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLandatorDataIdAsync(ByVal name As String, ByVal passwd As String, ByVal id As Integer, ByVal fileName As String, ByVal data64 As String)
            ' fileName and data64 are taken by value, so the caller's variables are not updated.
            ' The values come only in GetLandatorDataIdCompleted.
            Me.GetLandatorDataIdAsync(name, passwd, id, fileName, data64, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLandatorDataIdAsync(ByVal name As String, ByVal passwd As String, ByVal id As Integer, ByVal fileName As String, ByVal data64 As String, ByVal userState As Object)
            ' One-time callback creation for GetLandatorDataId.
            If (Me.GetLandatorDataIdOperationCompleted Is Nothing) Then
                Me.GetLandatorDataIdOperationCompleted = AddressOf Me.OnGetLandatorDataIdOperationCompleted
            End If
            ' Request array mirrors the blocking GetLandatorDataId parameters in order.
            Me.InvokeAsync("GetLandatorDataId", New Object() {name, passwd, id, fileName, data64}, Me.GetLandatorDataIdOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetLandatorDataId.
        ''' </summary>
        Private Sub OnGetLandatorDataIdOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody listens.
            If (Not (Me.GetLandatorDataIdCompletedEvent) Is Nothing) Then
                ' Casts arg to the type InvokeAsync passes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome to GetLandatorDataIdCompleted.
                RaiseEvent GetLandatorDataIdCompleted(Me, New GetLandatorDataIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docscan.example/LandatorDBService/GetLanguageList", RequestNamespace:="http://www.docscan.example/LandatorDBService", ResponseNamespace:="http://www.docscan.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLanguageList(ByVal SicherheitsCode As String, ByRef lngList() As String) As Boolean
            ' GetLanguageList sends SicherheitsCode in place of the name and passwd pair that most
            ' calls here carry; lngList goes out before being replaced.
            Dim results() As Object = Me.Invoke("GetLanguageList", New Object() {SicherheitsCode, lngList})
            ' results(1) is cast to a String array and becomes the caller's lngList.
            lngList = CType(results(1),String())
            ' Returns the Boolean from index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLanguageListAsync(ByVal SicherheitsCode As String, ByVal lngList() As String)
            ' Forwards Nothing as userState; the list arrives only through
            ' GetLanguageListCompleted.
            Me.GetLanguageListAsync(SicherheitsCode, lngList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLanguageListAsync(ByVal SicherheitsCode As String, ByVal lngList() As String, ByVal userState As Object)
            ' Creates the GetLanguageList callback once per instance.
            If (Me.GetLanguageListOperationCompleted Is Nothing) Then
                Me.GetLanguageListOperationCompleted = AddressOf Me.OnGetLanguageListOperationCompleted
            End If
            ' Starts the request without blocking; the caller's lngList is not touched.
            Me.InvokeAsync("GetLanguageList", New Object() {SicherheitsCode, lngList}, Me.GetLanguageListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetLanguageList.
        ''' </summary>
        Private Sub OnGetLanguageListOperationCompleted(ByVal arg As Object)
            ' Results are dropped when no handler is attached.
            If (Not (Me.GetLanguageListCompletedEvent) Is Nothing) Then
                ' Cast relies on InvokeAsync supplying InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetLanguageListCompleted with the outcome.
                RaiseEvent GetLanguageListCompleted(Me, New GetLanguageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docscan.example/LandatorDBService/GetInventurPartGroupList", RequestNamespace:="http://www.docscan.example/LandatorDBService", ResponseNamespace:="http://www.docscan.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInventurPartGroupList(ByVal name As String, ByVal passwd As String, ByRef PartGroupList() As String) As Boolean
            ' PartGroupList is serialized into the request before the reply replaces it.
            Dim results() As Object = Me.Invoke("GetInventurPartGroupList", New Object() {name, passwd, PartGroupList})
            ' Replaces the caller's array with the String array at results(1).
            PartGroupList = CType(results(1),String())
            ' Returns the Boolean from index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetInventurPartGroupListAsync(ByVal name As String, ByVal passwd As String, ByVal PartGroupList() As String)
            ' Forwards Nothing as userState, so the completion event cannot tell two such calls
            ' apart.
            Me.GetInventurPartGroupListAsync(name, passwd, PartGroupList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetInventurPartGroupListAsync(ByVal name As String, ByVal passwd As String, ByVal PartGroupList() As String, ByVal userState As Object)
            ' One-time callback creation for GetInventurPartGroupList.
            If (Me.GetInventurPartGroupListOperationCompleted Is Nothing) Then
                Me.GetInventurPartGroupListOperationCompleted = AddressOf Me.OnGetInventurPartGroupListOperationCompleted
            End If
            ' PartGroupList is sent by value; the group names come back only in the Completed
            ' event.
            Me.InvokeAsync("GetInventurPartGroupList", New Object() {name, passwd, PartGroupList}, Me.GetInventurPartGroupListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetInventurPartGroupList.
        ''' </summary>
        Private Sub OnGetInventurPartGroupListOperationCompleted(ByVal arg As Object)
            ' Skips the work when GetInventurPartGroupListCompleted has no handlers.
            If (Not (Me.GetInventurPartGroupListCompletedEvent) Is Nothing) Then
                ' Casts arg to the type InvokeAsync passes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands Results on with the same layout as the blocking call.
                RaiseEvent GetInventurPartGroupListCompleted(Me, New GetInventurPartGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docscan.example/LandatorDBService/GetInventurPartDataList", RequestNamespace:="http://www.docscan.example/LandatorDBService", ResponseNamespace:="http://www.docscan.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInventurPartDataList(ByVal name As String, ByVal passwd As String, ByVal group_name As String, ByRef PartDataList() As clsInvPart) As Boolean
            ' group_name is sent as given; PartDataList is both serialized out and replaced by an
            ' array of clsInvPart from the reply.
            Dim results() As Object = Me.Invoke("GetInventurPartDataList", New Object() {name, passwd, group_name, PartDataList})
            ' results(1) must be a clsInvPart array or Nothing, or this cast throws
            ' InvalidCastException.
            PartDataList = CType(results(1),clsInvPart())
            ' The Boolean is read only after PartDataList is already replaced.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetInventurPartDataListAsync(ByVal name As String, ByVal passwd As String, ByVal group_name As String, ByVal PartDataList() As clsInvPart)
            ' Forwards Nothing as userState.
            Me.GetInventurPartDataListAsync(name, passwd, group_name, PartDataList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetInventurPartDataListAsync(ByVal name As String, ByVal passwd As String, ByVal group_name As String, ByVal PartDataList() As clsInvPart, ByVal userState As Object)
            ' Creates the GetInventurPartDataList callback on first use.
            If (Me.GetInventurPartDataListOperationCompleted Is Nothing) Then
                Me.GetInventurPartDataListOperationCompleted = AddressOf Me.OnGetInventurPartDataListOperationCompleted
            End If
            ' Starts the request; the caller's PartDataList stays as it was.
            Me.InvokeAsync("GetInventurPartDataList", New Object() {name, passwd, group_name, PartDataList}, Me.GetInventurPartDataListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetInventurPartDataList.
        ''' </summary>
        Private Sub OnGetInventurPartDataListOperationCompleted(ByVal arg As Object)
            ' No handler attached means the parts list is discarded.
            If (Not (Me.GetInventurPartDataListCompletedEvent) Is Nothing) Then
                ' Cast relies on InvokeAsync supplying InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetInventurPartDataListCompleted with the outcome.
                RaiseEvent GetInventurPartDataListCompleted(Me, New GetInventurPartDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docscan.example/LandatorDBService/GetInventurPartDataDetailsList", RequestNamespace:="http://www.docscan.example/LandatorDBService", ResponseNamespace:="http://www.docscan.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInventurPartDataDetailsList(ByVal name As String, ByVal passwd As String, ByVal part_id As Integer, ByRef PartDataList() As clsInvPartData) As Boolean
            ' part_id picks the entry whose clsInvPartData list is requested; the caller's
            ' PartDataList is sent first.
            Dim results() As Object = Me.Invoke("GetInventurPartDataDetailsList", New Object() {name, passwd, part_id, PartDataList})
            ' Replaces the caller's array with the clsInvPartData array at results(1).
            PartDataList = CType(results(1),clsInvPartData())
            ' Returns the Boolean reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetInventurPartDataDetailsListAsync(ByVal name As String, ByVal passwd As String, ByVal part_id As Integer, ByVal PartDataList() As clsInvPartData)
            ' Forwards Nothing as userState.
            Me.GetInventurPartDataDetailsListAsync(name, passwd, part_id, PartDataList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetInventurPartDataDetailsListAsync(ByVal name As String, ByVal passwd As String, ByVal part_id As Integer, ByVal PartDataList() As clsInvPartData, ByVal userState As Object)
            ' One-time callback creation for GetInventurPartDataDetailsList.
            If (Me.GetInventurPartDataDetailsListOperationCompleted Is Nothing) Then
                Me.GetInventurPartDataDetailsListOperationCompleted = AddressOf Me.OnGetInventurPartDataDetailsListOperationCompleted
            End If
            ' Starts the request without blocking the caller.
            Me.InvokeAsync("GetInventurPartDataDetailsList", New Object() {name, passwd, part_id, PartDataList}, Me.GetInventurPartDataDetailsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetInventurPartDataDetailsList.
        ''' </summary>
        Private Sub OnGetInventurPartDataDetailsListOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody listens.
            If (Not (Me.GetInventurPartDataDetailsListCompletedEvent) Is Nothing) Then
                ' Casts arg to the type InvokeAsync passes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome unchanged.
                RaiseEvent GetInventurPartDataDetailsListCompleted(Me, New GetInventurPartDataDetailsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docscan.example/LandatorDBService/GetInventurPartDataDetailsList2", RequestNamespace:="http://www.docscan.example/LandatorDBService", ResponseNamespace:="http://www.docscan.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInventurPartDataDetailsList2(ByVal name As String, ByVal passwd As String, ByVal part_id As Integer, ByRef PartDataList() As clsInvPartData) As Boolean
            ' Same signature and result handling as GetInventurPartDataDetailsList; only the
            ' operation name in the SOAP action differs, so the server alone decides what
            ' separates the two.
            Dim results() As Object = Me.Invoke("GetInventurPartDataDetailsList2", New Object() {name, passwd, part_id, PartDataList})
            ' results(1) replaces PartDataList, as in the first variant.
            PartDataList = CType(results(1),clsInvPartData())
            ' Returns the Boolean from index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetInventurPartDataDetailsList2Async(ByVal name As String, ByVal passwd As String, ByVal part_id As Integer, ByVal PartDataList() As clsInvPartData)
            ' Forwards Nothing as userState.
            Me.GetInventurPartDataDetailsList2Async(name, passwd, part_id, PartDataList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetInventurPartDataDetailsList2Async(ByVal name As String, ByVal passwd As String, ByVal part_id As Integer, ByVal PartDataList() As clsInvPartData, ByVal userState As Object)
            ' Each variant has its own callback field, so the two detail-list operations never
            ' share a completion handler.
            If (Me.GetInventurPartDataDetailsList2OperationCompleted Is Nothing) Then
                Me.GetInventurPartDataDetailsList2OperationCompleted = AddressOf Me.OnGetInventurPartDataDetailsList2OperationCompleted
            End If
            ' Starts the second variant's request asynchronously.
            Me.InvokeAsync("GetInventurPartDataDetailsList2", New Object() {name, passwd, part_id, PartDataList}, Me.GetInventurPartDataDetailsList2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the second detail-list variant.
        ''' </summary>
        Private Sub OnGetInventurPartDataDetailsList2OperationCompleted(ByVal arg As Object)
            ' Nothing happens without subscribers.
            If (Not (Me.GetInventurPartDataDetailsList2CompletedEvent) Is Nothing) Then
                ' Cast relies on InvokeAsync supplying InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the variant-specific Completed event.
                RaiseEvent GetInventurPartDataDetailsList2Completed(Me, New GetInventurPartDataDetailsList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docscan.example/LandatorDBService/UpdatePartBestand", RequestNamespace:="http://www.docscan.example/LandatorDBService", ResponseNamespace:="http://www.docscan.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePartBestand(ByVal name As String, ByVal passwd As String, ByVal part_id As Integer, ByVal number As Integer) As Boolean
            ' part_id and number are sent as plain integers; the client checks no range, so zero
            ' or a negative number reaches the server unchanged.
            Dim results() As Object = Me.Invoke("UpdatePartBestand", New Object() {name, passwd, part_id, number})
            ' Only a Boolean comes back; no ByRef outputs exist.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdatePartBestandAsync(ByVal name As String, ByVal passwd As String, ByVal part_id As Integer, ByVal number As Integer)
            ' Forwards Nothing as userState.
            Me.UpdatePartBestandAsync(name, passwd, part_id, number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdatePartBestandAsync(ByVal name As String, ByVal passwd As String, ByVal part_id As Integer, ByVal number As Integer, ByVal userState As Object)
            ' Creates the UpdatePartBestand callback once.
            If (Me.UpdatePartBestandOperationCompleted Is Nothing) Then
                Me.UpdatePartBestandOperationCompleted = AddressOf Me.OnUpdatePartBestandOperationCompleted
            End If
            ' Starts the update asynchronously; success is known only from
            ' UpdatePartBestandCompleted.
            Me.InvokeAsync("UpdatePartBestand", New Object() {name, passwd, part_id, number}, Me.UpdatePartBestandOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for UpdatePartBestand.
        ''' </summary>
        Private Sub OnUpdatePartBestandOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the outcome, including any error, is dropped.
            If (Not (Me.UpdatePartBestandCompletedEvent) Is Nothing) Then
                ' Casts arg to the type InvokeAsync passes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UpdatePartBestandCompleted with the outcome.
                RaiseEvent UpdatePartBestandCompleted(Me, New UpdatePartBestandCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.docscan.example/LandatorDBService/InsertPartBestandData", RequestNamespace:="http://www.docscan.example/LandatorDBService", ResponseNamespace:="http://www.docscan.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertPartBestandData(ByVal uname As String, ByVal passwd As String, ByVal part_id As Integer, ByVal type As Integer, ByVal name As String, ByVal notice As String, ByVal number As Integer) As Boolean
            ' Two name strings are sent: uname first, beside passwd, and name fifth. Position in
            ' this array alone decides which SOAP element each fills, so swapping them changes the
            ' request.
            Dim results() As Object = Me.Invoke("InsertPartBestandData", New Object() {uname, passwd, part_id, type, name, notice, number})
            ' Returns only the Boolean reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertPartBestandDataAsync(ByVal uname As String, ByVal passwd As String, ByVal part_id As Integer, ByVal type As Integer, ByVal name As String, ByVal notice As String, ByVal number As Integer)
            ' Forwards Nothing as userState, keeping the argument order unchanged.
            Me.InsertPartBestandDataAsync(uname, passwd, part_id, type, name, notice, number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertPartBestandDataAsync(ByVal uname As String, ByVal passwd As String, ByVal part_id As Integer, ByVal type As Integer, ByVal name As String, ByVal notice As String, ByVal number As Integer, ByVal userState As Object)
            ' One-time callback creation for InsertPartBestandData.
            If (Me.InsertPartBestandDataOperationCompleted Is Nothing) Then
                Me.InsertPartBestandDataOperationCompleted = AddressOf Me.OnInsertPartBestandDataOperationCompleted
            End If
            ' Sends the seven values in the same order as the blocking form.
            Me.InvokeAsync("InsertPartBestandData", New Object() {uname, passwd, part_id, type, name, notice, number}, Me.InsertPartBestandDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for InsertPartBestandData.
        ''' </summary>
        Private Sub OnInsertPartBestandDataOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.InsertPartBestandDataCompletedEvent) Is Nothing) Then
                ' Cast relies on InvokeAsync supplying InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises InsertPartBestandDataCompleted with the outcome.
                RaiseEvent InsertPartBestandDataCompleted(Me, New InsertPartBestandDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
