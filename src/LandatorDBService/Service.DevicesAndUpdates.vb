' Acts as the client side of a SOAP web service that handles device records, lens and light
' settings, language files and update checks. Each remote operation appears here as a blocking
' method, two asynchronous overloads and a private completion handler. The blocking method packs
' its arguments into an object array in declaration order and calls the inherited Invoke. It then
' unpacks the returned array, where the return value comes first and any ByRef values follow. The
' asynchronous path stores a callback delegate in a per-operation field on first use and starts
' InvokeAsync. When the base class calls back, the handler wraps the outcome in an
' operation-specific event argument and raises the matching Completed event.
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
        ''' The SOAP action and the request and response namespaces are what the server matches on.
        ''' With Literal use and Wrapped style, the parameters travel as child elements of one
        ''' wrapper element named after the operation. Renaming the method or a parameter therefore
        ''' changes the message on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://devicedb.example/LandatorDBService/SetLensVersion1", RequestNamespace:="http://devicedb.example/LandatorDBService", ResponseNamespace:="http://devicedb.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLensVersion1(ByVal SicherheitsCode As String, ByRef SNr As Integer) As Integer
            ' Invoke finds this method's metadata by the name string, so the string must equal the
            ' method name. It maps the array to the parameters by position. The current SNr is
            ' sent as well, because a ByRef parameter is both an input and an output. A SOAP fault
            ' from the server surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("SetLensVersion1", New Object() {SicherheitsCode, SNr})
            ' The response array holds the return value at index 0, then each ByRef parameter in
            ' declaration order, so index 1 is the updated SNr. A Nothing slot converts to 0 under
            ' CType.
            SNr = CType(results(1),Integer)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the Completed handler cannot tell this call apart from
        ''' other pending calls by its state. SNr is ByVal here, so any new value arrives only
        ''' through the event arguments and never in the caller's variable.
        ''' </summary>
        Public Overloads Sub SetLensVersion1Async(ByVal SicherheitsCode As String, ByVal SNr As Integer)
            Me.SetLensVersion1Async(SicherheitsCode, SNr, Nothing)
        End Sub
        
        Public Overloads Sub SetLensVersion1Async(ByVal SicherheitsCode As String, ByVal SNr As Integer, ByVal userState As Object)
            ' The delegate is created once and then reused by every later call of this operation.
            ' The base class delivers the completion through the synchronization context that was
            ' current when the call started.
            If (Me.SetLensVersion1OperationCompleted Is Nothing) Then
                Me.SetLensVersion1OperationCompleted = AddressOf Me.OnSetLensVersion1OperationCompleted
            End If
            ' Returns at once, using the same operation name and positional array as the blocking
            ' call. The userState comes back in the completion arguments and is also the key that
            ' CancelAsync accepts.
            Me.InvokeAsync("SetLensVersion1", New Object() {SicherheitsCode, SNr}, Me.SetLensVersion1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the request finishes. arg carries the raw result array,
        ''' any error, the cancelled flag and the userState.
        ''' </summary>
        Private Sub OnSetLensVersion1OperationCompleted(ByVal arg As Object)
            ' SetLensVersion1CompletedEvent is the hidden backing field Visual Basic creates for
            ' the SetLensVersion1Completed event. It is Nothing while there are no subscribers,
            ' and then the outcome, including any error, is dropped without being thrown.
            If (Not (Me.SetLensVersion1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is passed on unconverted, and reading typed values from it
                ' is left to the event argument type.
                RaiseEvent SetLensVersion1Completed(Me, New SetLensVersion1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same request shape as SetLensVersion1: a code string plus an SNr that the
        ''' server's reply overwrites. The Integer result comes back separately from that SNr.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://devicedb.example/LandatorDBService/SetPrimeLight0", RequestNamespace:="http://devicedb.example/LandatorDBService", ResponseNamespace:="http://devicedb.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetPrimeLight0(ByVal SicherheitsCode As String, ByRef SNr As Integer) As Integer
            ' The array order must match the parameter order, because Invoke binds it by position
            ' and not by name.
            Dim results() As Object = Me.Invoke("SetPrimeLight0", New Object() {SicherheitsCode, SNr})
            ' Worked trace: if the response array is {0, 1234}, SNr becomes 1234 and the function
            ' returns 0.
            SNr = CType(results(1),Integer)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub SetPrimeLight0Async(ByVal SicherheitsCode As String, ByVal SNr As Integer)
            Me.SetPrimeLight0Async(SicherheitsCode, SNr, Nothing)
        End Sub
        
        Public Overloads Sub SetPrimeLight0Async(ByVal SicherheitsCode As String, ByVal SNr As Integer, ByVal userState As Object)
            ' Each operation has its own delegate field, so a SetPrimeLight0 completion never
            ' reaches another operation's handler, even when several operations are pending at
            ' once.
            If (Me.SetPrimeLight0OperationCompleted Is Nothing) Then
                Me.SetPrimeLight0OperationCompleted = AddressOf Me.OnSetPrimeLight0OperationCompleted
            End If
            Me.InvokeAsync("SetPrimeLight0", New Object() {SicherheitsCode, SNr}, Me.SetPrimeLight0OperationCompleted, userState)
        End Sub
        
        Private Sub OnSetPrimeLight0OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the finished call is discarded silently.
            If (Not (Me.SetPrimeLight0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetPrimeLight0Completed(Me, New SetPrimeLight0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same request and response layout as SetPrimeLight0, but a different SOAP
        ''' action, so the server treats it as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://devicedb.example/LandatorDBService/SetPrimeLight1", RequestNamespace:="http://devicedb.example/LandatorDBService", ResponseNamespace:="http://devicedb.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetPrimeLight1(ByVal SicherheitsCode As String, ByRef SNr As Integer) As Integer
            ' The operation name passed to Invoke must stay in step with the method name;
            ' otherwise the metadata lookup fails at run time.
            Dim results() As Object = Me.Invoke("SetPrimeLight1", New Object() {SicherheitsCode, SNr})
            SNr = CType(results(1),Integer)
            ' Index 0 is the Integer result. A Nothing slot converts to 0, which callers cannot
            ' tell apart from a genuine 0 result.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub SetPrimeLight1Async(ByVal SicherheitsCode As String, ByVal SNr As Integer)
            Me.SetPrimeLight1Async(SicherheitsCode, SNr, Nothing)
        End Sub
        
        Public Overloads Sub SetPrimeLight1Async(ByVal SicherheitsCode As String, ByVal SNr As Integer, ByVal userState As Object)
            ' The field is only assigned when it is Nothing, so repeated calls keep one delegate
            ' instance.
            If (Me.SetPrimeLight1OperationCompleted Is Nothing) Then
                Me.SetPrimeLight1OperationCompleted = AddressOf Me.OnSetPrimeLight1OperationCompleted
            End If
            Me.InvokeAsync("SetPrimeLight1", New Object() {SicherheitsCode, SNr}, Me.SetPrimeLight1OperationCompleted, userState)
        End Sub
        
        Private Sub OnSetPrimeLight1OperationCompleted(ByVal arg As Object)
            ' Raises the event from the context the base class posts to, which is normally the
            ' thread that started the call.
            If (Not (Me.SetPrimeLight1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetPrimeLight1Completed(Me, New SetPrimeLight1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Although the name suggests a read, SNr is passed ByRef and overwritten from the
        ''' response, so the caller's variable can change after the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://devicedb.example/LandatorDBService/GetLensVersion", RequestNamespace:="http://devicedb.example/LandatorDBService", ResponseNamespace:="http://devicedb.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLensVersion(ByVal SicherheitsCode As String, ByRef SNr As Integer) As Integer
            Dim results() As Object = Me.Invoke("GetLensVersion", New Object() {SicherheitsCode, SNr})
            ' results(1) is SNr and results(0) is the version value returned by the function.
            SNr = CType(results(1),Integer)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' No ByRef parameter exists on this overload, so nothing the server returns reaches the
        ''' caller's variables.
        ''' </summary>
        Public Overloads Sub GetLensVersionAsync(ByVal SicherheitsCode As String, ByVal SNr As Integer)
            Me.GetLensVersionAsync(SicherheitsCode, SNr, Nothing)
        End Sub
        
        Public Overloads Sub GetLensVersionAsync(ByVal SicherheitsCode As String, ByVal SNr As Integer, ByVal userState As Object)
            ' Lazy creation keeps one handler per operation for the life of this proxy instance.
            If (Me.GetLensVersionOperationCompleted Is Nothing) Then
                Me.GetLensVersionOperationCompleted = AddressOf Me.OnGetLensVersionOperationCompleted
            End If
            Me.InvokeAsync("GetLensVersion", New Object() {SicherheitsCode, SNr}, Me.GetLensVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLensVersionOperationCompleted(ByVal arg As Object)
            ' The backing field check avoids building event arguments that nobody would read.
            If (Not (Me.GetLensVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLensVersionCompleted(Me, New GetLensVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes three inputs. Only SNr is ByRef, so it is the sole value returned besides the
        ''' Integer result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://devicedb.example/LandatorDBService/CreateNewDevice", RequestNamespace:="http://devicedb.example/LandatorDBService", ResponseNamespace:="http://devicedb.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateNewDevice(ByVal SicherheitsCode As String, ByVal Type As String, ByRef SNr As Integer) As Integer
            ' Type is sent second and SNr third, matching the declaration. Reordering the
            ' signature also requires reordering this array.
            Dim results() As Object = Me.Invoke("CreateNewDevice", New Object() {SicherheitsCode, Type, SNr})
            ' SNr is still results(1) even though it is the third parameter, because the response
            ' array leaves out ByVal inputs.
            SNr = CType(results(1),Integer)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Same forwarding pattern, with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub CreateNewDeviceAsync(ByVal SicherheitsCode As String, ByVal Type As String, ByVal SNr As Integer)
            Me.CreateNewDeviceAsync(SicherheitsCode, Type, SNr, Nothing)
        End Sub
        
        Public Overloads Sub CreateNewDeviceAsync(ByVal SicherheitsCode As String, ByVal Type As String, ByVal SNr As Integer, ByVal userState As Object)
            If (Me.CreateNewDeviceOperationCompleted Is Nothing) Then
                Me.CreateNewDeviceOperationCompleted = AddressOf Me.OnCreateNewDeviceOperationCompleted
            End If
            ' The array has three elements, matching the three parameters of the blocking method.
            Me.InvokeAsync("CreateNewDevice", New Object() {SicherheitsCode, Type, SNr}, Me.CreateNewDeviceOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateNewDeviceOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateNewDeviceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event argument receives the raw results, so the updated SNr sits at index 1
                ' of that array.
                RaiseEvent CreateNewDeviceCompleted(Me, New CreateNewDeviceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub with a ByRef output instead of a return value, so the outcome comes back through
        ''' testresult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://devicedb.example/LandatorDBService/TestNewSNr", RequestNamespace:="http://devicedb.example/LandatorDBService", ResponseNamespace:="http://devicedb.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TestNewSNr(ByVal SicherheitsCode As String, ByVal SNr As Integer, ByRef testresult As Boolean)
            ' The caller's current testresult is sent in the request as well, since ByRef
            ' parameters count as inputs too.
            Dim results() As Object = Me.Invoke("TestNewSNr", New Object() {SicherheitsCode, SNr, testresult})
            ' With no return value, index 0 of the response is the first ByRef parameter, here
            ' testresult. A Nothing slot converts to False.
            testresult = CType(results(0),Boolean)
        End Sub
        
        ''' <summary>
        ''' testresult is only an input here, and the outcome of the test is available solely
        ''' through TestNewSNrCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub TestNewSNrAsync(ByVal SicherheitsCode As String, ByVal SNr As Integer, ByVal testresult As Boolean)
            Me.TestNewSNrAsync(SicherheitsCode, SNr, testresult, Nothing)
        End Sub
        
        Public Overloads Sub TestNewSNrAsync(ByVal SicherheitsCode As String, ByVal SNr As Integer, ByVal testresult As Boolean, ByVal userState As Object)
            ' Uses the same one-time delegate setup as the other operations.
            If (Me.TestNewSNrOperationCompleted Is Nothing) Then
                Me.TestNewSNrOperationCompleted = AddressOf Me.OnTestNewSNrOperationCompleted
            End If
            Me.InvokeAsync("TestNewSNr", New Object() {SicherheitsCode, SNr, testresult}, Me.TestNewSNrOperationCompleted, userState)
        End Sub
        
        Private Sub OnTestNewSNrOperationCompleted(ByVal arg As Object)
            If (Not (Me.TestNewSNrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Index 0 of the results passed on is the Boolean outcome, because the operation
                ' has no return value.
                RaiseEvent TestNewSNrCompleted(Me, New TestNewSNrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Every field, including SNr, is sent as a String, unlike the Integer SNr of the other
        ''' operations. No parameter is ByRef, so the response holds only the Boolean result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://devicedb.example/LandatorDBService/InsertNewDevice", RequestNamespace:="http://devicedb.example/LandatorDBService", ResponseNamespace:="http://devicedb.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertNewDevice(ByVal SicherheitsCode As String, ByVal SNr As String, ByVal Typ As String, ByVal Color As String, ByVal QS As String, ByVal Specials As String, ByVal Notes As String) As Boolean
            ' All seven values go in declaration order. A Nothing element is sent as whatever the
            ' serializer produces for a missing string.
            Dim results() As Object = Me.Invoke("InsertNewDevice", New Object() {SicherheitsCode, SNr, Typ, Color, QS, Specials, Notes})
            ' A Nothing slot converts to False, so a missing result reads the same as a refusal.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all seven fields plus a Nothing userState.
        ''' </summary>
        Public Overloads Sub InsertNewDeviceAsync(ByVal SicherheitsCode As String, ByVal SNr As String, ByVal Typ As String, ByVal Color As String, ByVal QS As String, ByVal Specials As String, ByVal Notes As String)
            Me.InsertNewDeviceAsync(SicherheitsCode, SNr, Typ, Color, QS, Specials, Notes, Nothing)
        End Sub
        
        Public Overloads Sub InsertNewDeviceAsync(ByVal SicherheitsCode As String, ByVal SNr As String, ByVal Typ As String, ByVal Color As String, ByVal QS As String, ByVal Specials As String, ByVal Notes As String, ByVal userState As Object)
            ' The delegate is shared by every concurrent InsertNewDevice call. Callers tell those
            ' calls apart by userState.
            If (Me.InsertNewDeviceOperationCompleted Is Nothing) Then
                Me.InsertNewDeviceOperationCompleted = AddressOf Me.OnInsertNewDeviceOperationCompleted
            End If
            Me.InvokeAsync("InsertNewDevice", New Object() {SicherheitsCode, SNr, Typ, Color, QS, Specials, Notes}, Me.InsertNewDeviceOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertNewDeviceOperationCompleted(ByVal arg As Object)
            ' The cast relies on the base class passing InvokeCompletedEventArgs to this callback.
            If (Not (Me.InsertNewDeviceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertNewDeviceCompleted(Me, New InsertNewDeviceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has two outputs besides the Boolean result: lng_id and errormsg are sent with their
        ''' current values and replaced from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://devicedb.example/LandatorDBService/Check4LngUpdate", RequestNamespace:="http://devicedb.example/LandatorDBService", ResponseNamespace:="http://devicedb.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Check4LngUpdate(ByVal SicherheitsCode As String, ByVal Language As String, ByVal Datum As String, ByRef lng_id As Integer, ByRef errormsg As String) As Boolean
            ' Language and Datum are plain strings, so any date format is whatever the caller
            ' supplies.
            Dim results() As Object = Me.Invoke("Check4LngUpdate", New Object() {SicherheitsCode, Language, Datum, lng_id, errormsg})
            ' Worked trace: for a reply of True, 5 and "ok", lng_id becomes 5, errormsg becomes
            ' "ok" and True is returned.
            lng_id = CType(results(1),Integer)
            ' Unlike the Integer outputs, a Nothing slot stays Nothing for errormsg, so callers
            ' must handle a null message.
            errormsg = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' lng_id and errormsg are ByVal here, so the server's values appear only in
        ''' Check4LngUpdateCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub Check4LngUpdateAsync(ByVal SicherheitsCode As String, ByVal Language As String, ByVal Datum As String, ByVal lng_id As Integer, ByVal errormsg As String)
            Me.Check4LngUpdateAsync(SicherheitsCode, Language, Datum, lng_id, errormsg, Nothing)
        End Sub
        
        Public Overloads Sub Check4LngUpdateAsync(ByVal SicherheitsCode As String, ByVal Language As String, ByVal Datum As String, ByVal lng_id As Integer, ByVal errormsg As String, ByVal userState As Object)
            ' Each operation, including its V2 variant, keeps its own delegate field.
            If (Me.Check4LngUpdateOperationCompleted Is Nothing) Then
                Me.Check4LngUpdateOperationCompleted = AddressOf Me.OnCheck4LngUpdateOperationCompleted
            End If
            Me.InvokeAsync("Check4LngUpdate", New Object() {SicherheitsCode, Language, Datum, lng_id, errormsg}, Me.Check4LngUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheck4LngUpdateOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply, including errormsg, is lost.
            If (Not (Me.Check4LngUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Check4LngUpdateCompleted(Me, New Check4LngUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The V2 form adds iSn, iDeviceType and strSoftwareVersion after the two ByRef parameters.
        ''' The action string differs, so the server sees it as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://devicedb.example/LandatorDBService/Check4LngUpdateV2", RequestNamespace:="http://devicedb.example/LandatorDBService", ResponseNamespace:="http://devicedb.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Check4LngUpdateV2(ByVal SicherheitsCode As String, ByVal Language As String, ByVal Datum As String, ByRef lng_id As Integer, ByRef errormsg As String, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String) As Boolean
            ' Sends eight values, including the current lng_id and errormsg, in declaration order.
            Dim results() As Object = Me.Invoke("Check4LngUpdateV2", New Object() {SicherheitsCode, Language, Datum, lng_id, errormsg, iSn, iDeviceType, strSoftwareVersion})
            ' lng_id and errormsg are the fourth and fifth parameters but still land at results(1)
            ' and results(2). The three trailing inputs are not echoed back.
            lng_id = CType(results(1),Integer)
            errormsg = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards eight values and a Nothing userState to the full overload.
        ''' </summary>
        Public Overloads Sub Check4LngUpdateV2Async(ByVal SicherheitsCode As String, ByVal Language As String, ByVal Datum As String, ByVal lng_id As Integer, ByVal errormsg As String, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String)
            Me.Check4LngUpdateV2Async(SicherheitsCode, Language, Datum, lng_id, errormsg, iSn, iDeviceType, strSoftwareVersion, Nothing)
        End Sub
        
        Public Overloads Sub Check4LngUpdateV2Async(ByVal SicherheitsCode As String, ByVal Language As String, ByVal Datum As String, ByVal lng_id As Integer, ByVal errormsg As String, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String, ByVal userState As Object)
            ' Uses the same lazy delegate creation as Check4LngUpdate, but with its own field and
            ' handler.
            If (Me.Check4LngUpdateV2OperationCompleted Is Nothing) Then
                Me.Check4LngUpdateV2OperationCompleted = AddressOf Me.OnCheck4LngUpdateV2OperationCompleted
            End If
            Me.InvokeAsync("Check4LngUpdateV2", New Object() {SicherheitsCode, Language, Datum, lng_id, errormsg, iSn, iDeviceType, strSoftwareVersion}, Me.Check4LngUpdateV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnCheck4LngUpdateV2OperationCompleted(ByVal arg As Object)
            ' Raises Check4LngUpdateV2Completed only, never the non-V2 event.
            If (Not (Me.Check4LngUpdateV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Check4LngUpdateV2Completed(Me, New Check4LngUpdateV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a String and also treats lng_id and errormsg as both inputs and outputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://devicedb.example/LandatorDBService/GetLngFile", RequestNamespace:="http://devicedb.example/LandatorDBService", ResponseNamespace:="http://devicedb.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLngFile(ByVal SicherheitsCode As String, ByRef lng_id As Integer, ByRef errormsg As String) As String
            ' lng_id goes into the request with whatever value the caller holds.
            Dim results() As Object = Me.Invoke("GetLngFile", New Object() {SicherheitsCode, lng_id, errormsg})
            lng_id = CType(results(1),Integer)
            errormsg = CType(results(2),String)
            ' The String result is at index 0, and a Nothing slot stays Nothing rather than
            ' becoming empty.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The string result and both outputs arrive only through GetLngFileCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetLngFileAsync(ByVal SicherheitsCode As String, ByVal lng_id As Integer, ByVal errormsg As String)
            Me.GetLngFileAsync(SicherheitsCode, lng_id, errormsg, Nothing)
        End Sub
        
        Public Overloads Sub GetLngFileAsync(ByVal SicherheitsCode As String, ByVal lng_id As Integer, ByVal errormsg As String, ByVal userState As Object)
            ' The handler is bound once and then reused for every later call.
            If (Me.GetLngFileOperationCompleted Is Nothing) Then
                Me.GetLngFileOperationCompleted = AddressOf Me.OnGetLngFileOperationCompleted
            End If
            Me.InvokeAsync("GetLngFile", New Object() {SicherheitsCode, lng_id, errormsg}, Me.GetLngFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLngFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLngFileCompletedEvent) Is Nothing) Then
                ' The raw results keep the layout {String, lng_id, errormsg}.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLngFileCompleted(Me, New GetLngFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends GetLngFile with the same three device inputs that Check4LngUpdateV2 adds, placed
        ''' after the ByRef parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://devicedb.example/LandatorDBService/GetLngFileV2", RequestNamespace:="http://devicedb.example/LandatorDBService", ResponseNamespace:="http://devicedb.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLngFileV2(ByVal SicherheitsCode As String, ByRef lng_id As Integer, ByRef errormsg As String, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String) As String
            ' Sends six values in declaration order.
            Dim results() As Object = Me.Invoke("GetLngFileV2", New Object() {SicherheitsCode, lng_id, errormsg, iSn, iDeviceType, strSoftwareVersion})
            lng_id = CType(results(1),Integer)
            errormsg = CType(results(2),String)
            ' As in GetLngFile, index 0 is the String result and indexes 1 and 2 are the ByRef
            ' values.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetLngFileV2Async(ByVal SicherheitsCode As String, ByVal lng_id As Integer, ByVal errormsg As String, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String)
            Me.GetLngFileV2Async(SicherheitsCode, lng_id, errormsg, iSn, iDeviceType, strSoftwareVersion, Nothing)
        End Sub
        
        Public Overloads Sub GetLngFileV2Async(ByVal SicherheitsCode As String, ByVal lng_id As Integer, ByVal errormsg As String, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String, ByVal userState As Object)
            ' The field stays set after the first call, so later calls skip this assignment.
            If (Me.GetLngFileV2OperationCompleted Is Nothing) Then
                Me.GetLngFileV2OperationCompleted = AddressOf Me.OnGetLngFileV2OperationCompleted
            End If
            Me.InvokeAsync("GetLngFileV2", New Object() {SicherheitsCode, lng_id, errormsg, iSn, iDeviceType, strSoftwareVersion}, Me.GetLngFileV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLngFileV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLngFileV2CompletedEvent) Is Nothing) Then
                ' The raw results array passes to GetLngFileV2CompletedEventArgs unchanged.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLngFileV2Completed(Me, New GetLngFileV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has no ByRef parameter, so the reply is just one String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://devicedb.example/LandatorDBService/Check4Update", RequestNamespace:="http://devicedb.example/LandatorDBService", ResponseNamespace:="http://devicedb.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Check4Update(ByVal SicherheitsCode As String, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String) As String
            ' iSn and iDeviceType are sent as Integers and strSoftwareVersion as text, in that
            ' order.
            Dim results() As Object = Me.Invoke("Check4Update", New Object() {SicherheitsCode, iSn, iDeviceType, strSoftwareVersion})
            ' A Nothing slot stays Nothing, so callers must check for it before using the result.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the four inputs and a Nothing userState.
        ''' </summary>
        Public Overloads Sub Check4UpdateAsync(ByVal SicherheitsCode As String, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String)
            Me.Check4UpdateAsync(SicherheitsCode, iSn, iDeviceType, strSoftwareVersion, Nothing)
        End Sub
        
        Public Overloads Sub Check4UpdateAsync(ByVal SicherheitsCode As String, ByVal iSn As Integer, ByVal iDeviceType As Integer, ByVal strSoftwareVersion As String, ByVal userState As Object)
            ' Each Check4Update call reuses this one delegate.
            If (Me.Check4UpdateOperationCompleted Is Nothing) Then
                Me.Check4UpdateOperationCompleted = AddressOf Me.OnCheck4UpdateOperationCompleted
            End If
            Me.InvokeAsync("Check4Update", New Object() {SicherheitsCode, iSn, iDeviceType, strSoftwareVersion}, Me.Check4UpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheck4UpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.Check4UpdateCompletedEvent) Is Nothing) Then
                ' The event argument carries the String result at index 0 of its results.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Check4UpdateCompleted(Me, New Check4UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the code as an Integer, unlike the String code of every other operation here.
        ''' strDate and isDemo are outputs and are sent with their current values too.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://devicedb.example/LandatorDBService/GetTimeLimit", RequestNamespace:="http://devicedb.example/LandatorDBService", ResponseNamespace:="http://devicedb.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTimeLimit(ByVal iSecrurityCode As Integer, ByVal iSn As Integer, ByRef strDate As String, ByRef isDemo As Boolean) As Boolean
            ' The four values go in declaration order, with the two ByRef values last.
            Dim results() As Object = Me.Invoke("GetTimeLimit", New Object() {iSecrurityCode, iSn, strDate, isDemo})
            ' Worked trace: for a reply of True, s and True, strDate becomes s, isDemo becomes
            ' True and the function returns True.
            strDate = CType(results(1),String)
            ' A Nothing slot converts to False for isDemo but stays Nothing for strDate.
            isDemo = CType(results(2),Boolean)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload that also takes userState, passing Nothing. strDate and isDemo
        ''' are ByVal here, so the caller's variables are not updated.
        ''' </summary>
        Public Overloads Sub GetTimeLimitAsync(ByVal iSecrurityCode As Integer, ByVal iSn As Integer, ByVal strDate As String, ByVal isDemo As Boolean)
            Me.GetTimeLimitAsync(iSecrurityCode, iSn, strDate, isDemo, Nothing)
        End Sub
        
    End Class
    
End Namespace
