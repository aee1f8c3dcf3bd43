' Calls the remote operations of a SOAP web service from the client side. Each operation comes as
' a blocking function and as a pair of event-based asynchronous overloads. A blocking function
' packs its arguments into an object array in declared order and passes it to the inherited
' Invoke. It then reads the reply array: element 0 is the return value, and the later elements
' overwrite the ByRef arguments in order. Each short asynchronous overload forwards to the
' overload that takes userState, which creates a completion delegate once, keeps it in a
' per-operation field, and hands it to InvokeAsync; its handler raises the matching Completed
' event. The method-name string passed to Invoke or InvokeAsync is resolved against the method of
' that name in this class carrying SoapDocumentMethodAttribute, so the string and the method name
' must stay identical.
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
        ''' strDate and isDemo are ByVal inputs here, so the caller's variables are never updated.
        ''' Whatever the server returns travels only in the results array that
        ''' OnGetTimeLimitOperationCompleted wraps into the event args.
        ''' </summary>
        Public Overloads Sub GetTimeLimitAsync(ByVal iSecrurityCode As Integer, ByVal iSn As Integer, ByVal strDate As String, ByVal isDemo As Boolean, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and stored in the
            ' field. Later calls reuse that same instance for as long as the field stays set,
            ' instead of allocating a new delegate each time.
            If (Me.GetTimeLimitOperationCompleted Is Nothing) Then
                Me.GetTimeLimitOperationCompleted = AddressOf Me.OnGetTimeLimitOperationCompleted
            End If
            ' InvokeAsync returns at once without waiting for the reply. The four values must keep
            ' the parameter order the service expects for GetTimeLimit. userState rides along with
            ' the call, so CancelAsync(userState) can target it and the handler can tell
            ' concurrent calls apart.
            Me.InvokeAsync("GetTimeLimit", New Object() {iSecrurityCode, iSn, strDate, isDemo}, Me.GetTimeLimitOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the call ends, whether it succeeded, failed or was cancelled. InvokeAsync
        ''' posts it through the synchronization context that was current when the call started, so
        ''' in a UI application the event is raised on the thread that made the call.
        ''' </summary>
        Private Sub OnGetTimeLimitOperationCompleted(ByVal arg As Object)
            ' GetTimeLimitCompletedEvent is the hidden backing field Visual Basic generates for
            ' the GetTimeLimitCompleted event. While no handler is attached it is Nothing, and the
            ' reply, including any error, is dropped without building event args.
            If (Not (Me.GetTimeLimitCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs as a plain Object, so the cast
                ' is needed to reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call does not throw here; the exception travels in Error instead.
                ' Handlers therefore have to check Error and Cancelled before relying on anything
                ' taken from Results.
                RaiseEvent GetTimeLimitCompleted(Me, New GetTimeLimitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute sets the SOAPAction header, the request and response namespaces, literal
        ''' XML without SOAP encoding, and the wrapped style. In the wrapped style, all parameters
        ''' become child elements of one element named after the operation. Each of these must agree
        ''' with the server's contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetTimeLimit2", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTimeLimit2(ByVal iSecrurityCode As Integer, ByVal iSn As Integer, ByRef strDate As String, ByRef isDemo As Boolean, ByVal eMailAddress As String) As Integer
            ' strDate and isDemo are ByRef, so their current values are sent as input and
            ' overwritten from the reply. Invoke blocks this thread until the response arrives and
            ' throws on a SOAP fault or transport failure, in which case neither ByRef argument is
            ' touched.
            Dim results() As Object = Me.Invoke("GetTimeLimit2", New Object() {iSecrurityCode, iSn, strDate, isDemo, eMailAddress})
            ' The reply is laid out as the Integer return value first, then the ByRef parameters
            ' in declared order. For a reply of {7, s, True}, strDate becomes s, isDemo becomes
            ' True and 7 is returned.
            strDate = CType(results(1),String)
            ' If index 2 holds Nothing, CType yields False rather than throwing.
            isDemo = CType(results(2),Boolean)
            ' The return value is read only after both ByRef arguments have been assigned.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the handler receives Nothing in UserState and cannot
        ''' tell this call apart from other pending GetTimeLimit2 calls by its state.
        ''' </summary>
        Public Overloads Sub GetTimeLimit2Async(ByVal iSecrurityCode As Integer, ByVal iSn As Integer, ByVal strDate As String, ByVal isDemo As Boolean, ByVal eMailAddress As String)
            Me.GetTimeLimit2Async(iSecrurityCode, iSn, strDate, isDemo, eMailAddress, Nothing)
        End Sub
        
        ''' <summary>
        ''' strDate and isDemo are only sent here. The values that the blocking GetTimeLimit2 writes
        ''' back to its ByRef arguments arrive only inside the results handed to
        ''' GetTimeLimit2CompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetTimeLimit2Async(ByVal iSecrurityCode As Integer, ByVal iSn As Integer, ByVal strDate As String, ByVal isDemo As Boolean, ByVal eMailAddress As String, ByVal userState As Object)
            ' The delegate is created lazily, the same way as for GetTimeLimit: once, then reused
            ' while the field is set.
            If (Me.GetTimeLimit2OperationCompleted Is Nothing) Then
                Me.GetTimeLimit2OperationCompleted = AddressOf Me.OnGetTimeLimit2OperationCompleted
            End If
            ' The argument order is the same as in GetTimeLimit2, with eMailAddress last.
            ' InvokeAsync looks up GetTimeLimit2 in this class to take its serialization settings
            ' from the attribute.
            Me.InvokeAsync("GetTimeLimit2", New Object() {iSecrurityCode, iSn, strDate, isDemo, eMailAddress}, Me.GetTimeLimit2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion for GetTimeLimit2Async and may run long after the starting call has
        ''' returned.
        ''' </summary>
        Private Sub OnGetTimeLimit2OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply is discarded silently, and an error in it is never
            ' seen.
            If (Not (Me.GetTimeLimit2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results has the same layout as the blocking reply: Integer first,
                ' then strDate and isDemo. It is passed on to the event args unchanged.
                RaiseEvent GetTimeLimit2Completed(Me, New GetTimeLimit2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This uses the same literal, wrapped document binding as the other operations; only the
        ''' SOAPAction and the wrapper element name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/ValidateDistributorLogin", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateDistributorLogin(ByVal name As String, ByVal passwd As String) As Boolean
            ' name and passwd are the only two child elements sent. The Boolean at index 0 is the
            ' whole answer, and a Nothing value there converts to False.
            Dim results() As Object = Me.Invoke("ValidateDistributorLogin", New Object() {name, passwd})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ValidateDistributorLoginAsync(ByVal name As String, ByVal passwd As String)
            Me.ValidateDistributorLoginAsync(name, passwd, Nothing)
        End Sub
        
        ''' <summary>
        ''' The outcome reaches the caller only through ValidateDistributorLoginCompleted; this Sub
        ''' itself returns before the server answers.
        ''' </summary>
        Public Overloads Sub ValidateDistributorLoginAsync(ByVal name As String, ByVal passwd As String, ByVal userState As Object)
            ' The delegate is cached on first use.
            If (Me.ValidateDistributorLoginOperationCompleted Is Nothing) Then
                Me.ValidateDistributorLoginOperationCompleted = AddressOf Me.OnValidateDistributorLoginOperationCompleted
            End If
            ' This sends the same two values in the same order as the blocking
            ' ValidateDistributorLogin.
            Me.InvokeAsync("ValidateDistributorLogin", New Object() {name, passwd}, Me.ValidateDistributorLoginOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the synchronization context captured when the call started.
        ''' </summary>
        Private Sub OnValidateDistributorLoginOperationCompleted(ByVal arg As Object)
            ' Without a subscribed handler, nothing is raised and the Boolean answer is lost.
            If (Not (Me.ValidateDistributorLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied as-is, so a handler has to inspect
                ' Error before trusting the Boolean in the results.
                RaiseEvent ValidateDistributorLoginCompleted(Me, New ValidateDistributorLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction and wrapper element come from this attribute; the server dispatches on
        ''' them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/CreateLicence", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateLicence(ByVal SicherheitsCode As String, ByVal name As String, ByVal passwd As String, ByVal LicenceTyp As String, ByVal SerialNumber As Integer) As Boolean
            ' Five values are sent in the order SicherheitsCode, name, passwd, LicenceTyp,
            ' SerialNumber. Reordering the parameters in the signature would reorder the XML
            ' elements the server receives.
            Dim results() As Object = Me.Invoke("CreateLicence", New Object() {SicherheitsCode, name, passwd, LicenceTyp, SerialNumber})
            ' Only the Boolean status comes back; the call has no ByRef outputs.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub CreateLicenceAsync(ByVal SicherheitsCode As String, ByVal name As String, ByVal passwd As String, ByVal LicenceTyp As String, ByVal SerialNumber As Integer)
            Me.CreateLicenceAsync(SicherheitsCode, name, passwd, LicenceTyp, SerialNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; CreateLicenceCompleted reports the outcome later.
        ''' </summary>
        Public Overloads Sub CreateLicenceAsync(ByVal SicherheitsCode As String, ByVal name As String, ByVal passwd As String, ByVal LicenceTyp As String, ByVal SerialNumber As Integer, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and reused
            ' afterwards.
            If (Me.CreateLicenceOperationCompleted Is Nothing) Then
                Me.CreateLicenceOperationCompleted = AddressOf Me.OnCreateLicenceOperationCompleted
            End If
            ' The argument array must mirror the parameter order of CreateLicence exactly.
            Me.InvokeAsync("CreateLicence", New Object() {SicherheitsCode, name, passwd, LicenceTyp, SerialNumber}, Me.CreateLicenceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base-class callback to the CreateLicenceCompleted event.
        ''' </summary>
        Private Sub OnCreateLicenceOperationCompleted(ByVal arg As Object)
            ' No event args are built when no handler is attached.
            If (Not (Me.CreateLicenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A transport or SOAP failure surfaces only through the Error value passed here.
                RaiseEvent CreateLicenceCompleted(Me, New CreateLicenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as CreateLicence, but with its own SOAPAction and element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/CreateLicencePdfplus", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateLicencePdfplus(ByVal SicherheitsCode As String, ByVal name As String, ByVal passwd As String, ByVal allow As Integer, ByVal SerialNumber As Integer) As Boolean
            ' allow is sent as an Integer in the slot where CreateLicence sends LicenceTyp as a
            ' String; the other four values keep the same positions.
            Dim results() As Object = Me.Invoke("CreateLicencePdfplus", New Object() {SicherheitsCode, name, passwd, allow, SerialNumber})
            ' A Nothing value at index 0 reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub CreateLicencePdfplusAsync(ByVal SicherheitsCode As String, ByVal name As String, ByVal passwd As String, ByVal allow As Integer, ByVal SerialNumber As Integer)
            Me.CreateLicencePdfplusAsync(SicherheitsCode, name, passwd, allow, SerialNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through CreateLicencePdfplusCompleted, not through a return
        ''' value.
        ''' </summary>
        Public Overloads Sub CreateLicencePdfplusAsync(ByVal SicherheitsCode As String, ByVal name As String, ByVal passwd As String, ByVal allow As Integer, ByVal SerialNumber As Integer, ByVal userState As Object)
            ' The delegate is cached on first use.
            If (Me.CreateLicencePdfplusOperationCompleted Is Nothing) Then
                Me.CreateLicencePdfplusOperationCompleted = AddressOf Me.OnCreateLicencePdfplusOperationCompleted
            End If
            ' Same five-value order as the blocking CreateLicencePdfplus.
            Me.InvokeAsync("CreateLicencePdfplus", New Object() {SicherheitsCode, name, passwd, allow, SerialNumber}, Me.CreateLicencePdfplusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous CreateLicencePdfplus call ends, whatever the outcome.
        ''' </summary>
        Private Sub OnCreateLicencePdfplusOperationCompleted(ByVal arg As Object)
            ' Replies with no subscriber are dropped.
            If (Not (Me.CreateLicencePdfplusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged.
                RaiseEvent CreateLicencePdfplusCompleted(Me, New CreateLicencePdfplusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction and namespaces for InsertHistory are set here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/InsertHistory", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertHistory(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal type As String, ByVal value As String) As Boolean
            ' sn, type and value follow the name and passwd pair. With Option Strict Off, a number
            ' passed for type or value is converted to its String form at the call site before it
            ' gets here.
            Dim results() As Object = Me.Invoke("InsertHistory", New Object() {name, passwd, sn, type, value})
            ' Only the Boolean status is returned.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub InsertHistoryAsync(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal type As String, ByVal value As String)
            Me.InsertHistoryAsync(name, passwd, sn, type, value, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result comes only through InsertHistoryCompleted.
        ''' </summary>
        Public Overloads Sub InsertHistoryAsync(ByVal name As String, ByVal passwd As String, ByVal sn As Integer, ByVal type As String, ByVal value As String, ByVal userState As Object)
            ' The delegate is created once and reused.
            If (Me.InsertHistoryOperationCompleted Is Nothing) Then
                Me.InsertHistoryOperationCompleted = AddressOf Me.OnInsertHistoryOperationCompleted
            End If
            ' Same argument order as the blocking InsertHistory.
            Me.InvokeAsync("InsertHistory", New Object() {name, passwd, sn, type, value}, Me.InsertHistoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for InsertHistoryAsync.
        ''' </summary>
        Private Sub OnInsertHistoryOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.InsertHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled must be checked by the handler before it reads the Boolean
                ' result.
                RaiseEvent InsertHistoryCompleted(Me, New InsertHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The wrapper element and SOAPAction for GetDistributorList are set here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetDistributorList", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDistributorList(ByVal name As String, ByVal passwd As String, ByRef dist_list() As clsDistributor) As Boolean
            ' dist_list is ByRef and is also serialized into the request, so the caller may pass
            ' Nothing or an existing array.
            Dim results() As Object = Me.Invoke("GetDistributorList", New Object() {name, passwd, dist_list})
            ' The array at index 1 replaces the caller's reference rather than filling the array
            ' that was passed in. If that element is Nothing, dist_list becomes Nothing, so check
            ' it before looping.
            dist_list = CType(results(1),clsDistributor())
            ' The Boolean status is read after dist_list has already been replaced.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The array passed here is only serialized into the request. The list the server returns
        ''' is reached through GetDistributorListCompleted, and this variable stays as it was.
        ''' </summary>
        Public Overloads Sub GetDistributorListAsync(ByVal name As String, ByVal passwd As String, ByVal dist_list() As clsDistributor)
            Me.GetDistributorListAsync(name, passwd, dist_list, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns before the server replies.
        ''' </summary>
        Public Overloads Sub GetDistributorListAsync(ByVal name As String, ByVal passwd As String, ByVal dist_list() As clsDistributor, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call.
            If (Me.GetDistributorListOperationCompleted Is Nothing) Then
                Me.GetDistributorListOperationCompleted = AddressOf Me.OnGetDistributorListOperationCompleted
            End If
            ' The array order must match the blocking GetDistributorList.
            Me.InvokeAsync("GetDistributorList", New Object() {name, passwd, dist_list}, Me.GetDistributorListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback that turns the base-class completion into GetDistributorListCompleted.
        ''' </summary>
        Private Sub OnGetDistributorListOperationCompleted(ByVal arg As Object)
            ' No handler means no event and no event args.
            If (Not (Me.GetDistributorListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array holds the Boolean at index 0 and the returned distributor
                ' array at index 1.
                RaiseEvent GetDistributorListCompleted(Me, New GetDistributorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Defines the SOAPAction and wrapped layout for GetCustomerSalesList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetCustomerSalesList", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerSalesList(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByRef sales_list() As clsSalesItem) As Boolean
            ' c_id is sent after the login pair and before sales_list, which is ByRef and sent as
            ' input too.
            Dim results() As Object = Me.Invoke("GetCustomerSalesList", New Object() {name, passwd, c_id, sales_list})
            ' This replaces the caller's sales_list reference with the deserialized array; a
            ' Nothing element gives a Nothing array.
            sales_list = CType(results(1),clsSalesItem())
            ' The status is read after sales_list has been reassigned.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetCustomerSalesListAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal sales_list() As clsSalesItem)
            Me.GetCustomerSalesListAsync(name, passwd, c_id, sales_list, Nothing)
        End Sub
        
        ''' <summary>
        ''' sales_list is ByVal here; the returned list is only available in the completed event's
        ''' results.
        ''' </summary>
        Public Overloads Sub GetCustomerSalesListAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal sales_list() As clsSalesItem, ByVal userState As Object)
            ' The delegate is cached on first use.
            If (Me.GetCustomerSalesListOperationCompleted Is Nothing) Then
                Me.GetCustomerSalesListOperationCompleted = AddressOf Me.OnGetCustomerSalesListOperationCompleted
            End If
            ' Same four-value order as the blocking GetCustomerSalesList.
            Me.InvokeAsync("GetCustomerSalesList", New Object() {name, passwd, c_id, sales_list}, Me.GetCustomerSalesListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GetCustomerSalesListAsync.
        ''' </summary>
        Private Sub OnGetCustomerSalesListOperationCompleted(ByVal arg As Object)
            ' Replies are dropped when no handler is attached.
            If (Not (Me.GetCustomerSalesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Index 1 of Results holds the returned sales array, and index 0 holds the
                ' Boolean.
                RaiseEvent GetCustomerSalesListCompleted(Me, New GetCustomerSalesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the SOAPAction and wrapped layout for CompleteBuy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/CompleteBuy", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompleteBuy(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal tran As String) As Boolean
            ' tran is sent as a String after c_id, and only the Boolean answer comes back.
            Dim results() As Object = Me.Invoke("CompleteBuy", New Object() {name, passwd, c_id, tran})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub CompleteBuyAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal tran As String)
            Me.CompleteBuyAsync(name, passwd, c_id, tran, Nothing)
        End Sub
        
        ''' <summary>
        ''' The outcome is reported through CompleteBuyCompleted.
        ''' </summary>
        Public Overloads Sub CompleteBuyAsync(ByVal name As String, ByVal passwd As String, ByVal c_id As Integer, ByVal tran As String, ByVal userState As Object)
            ' The delegate is created once and reused.
            If (Me.CompleteBuyOperationCompleted Is Nothing) Then
                Me.CompleteBuyOperationCompleted = AddressOf Me.OnCompleteBuyOperationCompleted
            End If
            ' Same argument order as the blocking CompleteBuy.
            Me.InvokeAsync("CompleteBuy", New Object() {name, passwd, c_id, tran}, Me.CompleteBuyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for CompleteBuyAsync.
        ''' </summary>
        Private Sub OnCompleteBuyOperationCompleted(ByVal arg As Object)
            ' No handler means no event is raised.
            If (Not (Me.CompleteBuyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged.
                RaiseEvent CompleteBuyCompleted(Me, New CompleteBuyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the SOAPAction and wrapped layout for GetHistoryList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetHistoryList", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHistoryList(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByRef hist_list() As clsHistory) As Boolean
            ' snr is sent after the login pair, and hist_list, being ByRef, is sent as input too.
            Dim results() As Object = Me.Invoke("GetHistoryList", New Object() {name, passwd, snr, hist_list})
            ' The returned array replaces the caller's hist_list reference; a Nothing element
            ' leaves it Nothing.
            hist_list = CType(results(1),clsHistory())
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetHistoryListAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal hist_list() As clsHistory)
            Me.GetHistoryListAsync(name, passwd, snr, hist_list, Nothing)
        End Sub
        
        ''' <summary>
        ''' hist_list is ByVal here, so the returned history reaches the caller only through
        ''' GetHistoryListCompleted.
        ''' </summary>
        Public Overloads Sub GetHistoryListAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal hist_list() As clsHistory, ByVal userState As Object)
            ' The delegate is cached on first use.
            If (Me.GetHistoryListOperationCompleted Is Nothing) Then
                Me.GetHistoryListOperationCompleted = AddressOf Me.OnGetHistoryListOperationCompleted
            End If
            ' Same four-value order as the blocking GetHistoryList.
            Me.InvokeAsync("GetHistoryList", New Object() {name, passwd, snr, hist_list}, Me.GetHistoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GetHistoryListAsync.
        ''' </summary>
        Private Sub OnGetHistoryListOperationCompleted(ByVal arg As Object)
            ' The reply is dropped when no handler is attached.
            If (Not (Me.GetHistoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the Boolean at index 0 and the history array at index 1.
                RaiseEvent GetHistoryListCompleted(Me, New GetHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the SOAPAction and wrapped layout for GetBundleActionList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetBundleActionList", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBundleActionList(ByVal name As String, ByVal passwd As String, ByVal bundle_id As Integer, ByRef action_list() As Integer) As Boolean
            ' bundle_id follows the login pair, and action_list is sent as input as well as
            ' received.
            Dim results() As Object = Me.Invoke("GetBundleActionList", New Object() {name, passwd, bundle_id, action_list})
            ' The returned Integer array replaces action_list. If index 1 holds Nothing,
            ' action_list becomes Nothing rather than an empty array.
            action_list = CType(results(1),Integer())
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetBundleActionListAsync(ByVal name As String, ByVal passwd As String, ByVal bundle_id As Integer, ByVal action_list() As Integer)
            Me.GetBundleActionListAsync(name, passwd, bundle_id, action_list, Nothing)
        End Sub
        
        ''' <summary>
        ''' The returned action list is only in the completed event's results.
        ''' </summary>
        Public Overloads Sub GetBundleActionListAsync(ByVal name As String, ByVal passwd As String, ByVal bundle_id As Integer, ByVal action_list() As Integer, ByVal userState As Object)
            ' The delegate is created once and reused.
            If (Me.GetBundleActionListOperationCompleted Is Nothing) Then
                Me.GetBundleActionListOperationCompleted = AddressOf Me.OnGetBundleActionListOperationCompleted
            End If
            ' Same argument order as the blocking GetBundleActionList.
            Me.InvokeAsync("GetBundleActionList", New Object() {name, passwd, bundle_id, action_list}, Me.GetBundleActionListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GetBundleActionListAsync.
        ''' </summary>
        Private Sub OnGetBundleActionListOperationCompleted(ByVal arg As Object)
            ' No event is raised without a handler.
            If (Not (Me.GetBundleActionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the Boolean first and the Integer array second.
                RaiseEvent GetBundleActionListCompleted(Me, New GetBundleActionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the SOAPAction and wrapped layout for GetExcatScanLicenceCount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetExcatScanLicenceCount", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExcatScanLicenceCount(ByVal name As String, ByVal passwd As String, ByVal bundle_id As Integer, ByRef count As Integer) As Boolean
            ' count is ByRef, so its current value is sent and then replaced from index 1.
            Dim results() As Object = Me.Invoke("GetExcatScanLicenceCount", New Object() {name, passwd, bundle_id, count})
            ' A Nothing element converts to 0, so count reads 0 both when the server reports zero
            ' and when it sends no value.
            count = CType(results(1),Integer)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' count is ByVal here and is only sent. The count the server returns is carried in the
        ''' completed event's results.
        ''' </summary>
        Public Overloads Sub GetExcatScanLicenceCountAsync(ByVal name As String, ByVal passwd As String, ByVal bundle_id As Integer, ByVal count As Integer)
            Me.GetExcatScanLicenceCountAsync(name, passwd, bundle_id, count, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns before the reply arrives.
        ''' </summary>
        Public Overloads Sub GetExcatScanLicenceCountAsync(ByVal name As String, ByVal passwd As String, ByVal bundle_id As Integer, ByVal count As Integer, ByVal userState As Object)
            ' The delegate is cached on first use.
            If (Me.GetExcatScanLicenceCountOperationCompleted Is Nothing) Then
                Me.GetExcatScanLicenceCountOperationCompleted = AddressOf Me.OnGetExcatScanLicenceCountOperationCompleted
            End If
            ' Same four-value order as the blocking GetExcatScanLicenceCount.
            Me.InvokeAsync("GetExcatScanLicenceCount", New Object() {name, passwd, bundle_id, count}, Me.GetExcatScanLicenceCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GetExcatScanLicenceCountAsync.
        ''' </summary>
        Private Sub OnGetExcatScanLicenceCountOperationCompleted(ByVal arg As Object)
            ' No handler means the reply is dropped.
            If (Not (Me.GetExcatScanLicenceCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned count sits at index 1 of Results, after the Boolean.
                RaiseEvent GetExcatScanLicenceCountCompleted(Me, New GetExcatScanLicenceCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the SOAPAction and wrapped layout for GetLandatorDetails.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/GetLandatorDetails", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLandatorDetails(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByRef landator_details As clsLandatorDetails) As Boolean
            ' landator_details is ByRef and is serialized into the request before being replaced.
            Dim results() As Object = Me.Invoke("GetLandatorDetails", New Object() {name, passwd, snr, landator_details})
            ' The variable now refers to a new object deserialized from the reply. Changes made to
            ' the instance passed in are not carried over to it.
            landator_details = CType(results(1),clsLandatorDetails)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The object passed here is request input only. The server's details arrive through
        ''' GetLandatorDetailsCompleted.
        ''' </summary>
        Public Overloads Sub GetLandatorDetailsAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal landator_details As clsLandatorDetails)
            ' Forwards with Nothing as userState.
            Me.GetLandatorDetailsAsync(name, passwd, snr, landator_details, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; completion goes through OnGetLandatorDetailsOperationCompleted.
        ''' </summary>
        Public Overloads Sub GetLandatorDetailsAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal landator_details As clsLandatorDetails, ByVal userState As Object)
            ' The delegate is created on first use.
            If (Me.GetLandatorDetailsOperationCompleted Is Nothing) Then
                Me.GetLandatorDetailsOperationCompleted = AddressOf Me.OnGetLandatorDetailsOperationCompleted
            End If
            ' Same four-value order as the blocking GetLandatorDetails.
            Me.InvokeAsync("GetLandatorDetails", New Object() {name, passwd, snr, landator_details}, Me.GetLandatorDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GetLandatorDetailsAsync.
        ''' </summary>
        Private Sub OnGetLandatorDetailsOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.GetLandatorDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the Boolean at index 0 and the returned details object at index 1.
                RaiseEvent GetLandatorDetailsCompleted(Me, New GetLandatorDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the SOAPAction and wrapped layout for UpdateLandatorDetails.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/UpdateLandatorDetails", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateLandatorDetails(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal landator_details As clsLandatorDetails) As Boolean
            ' landator_details is ByVal and only sent. Any changes the server applies do not come
            ' back; only the Boolean at index 0 is read.
            Dim results() As Object = Me.Invoke("UpdateLandatorDetails", New Object() {name, passwd, snr, landator_details})
            ' A Nothing value at index 0 reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, so the completion handler receives no caller state
        ''' for this call.
        ''' </summary>
        Public Overloads Sub UpdateLandatorDetailsAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal landator_details As clsLandatorDetails)
            Me.UpdateLandatorDetailsAsync(name, passwd, snr, landator_details, Nothing)
        End Sub
        
    End Class
    
End Namespace
