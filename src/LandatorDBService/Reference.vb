' Wraps calls to a SOAP web service and defines the types that travel with them. BuyProduct sends
' its arguments through Invoke and unpacks a result array in which slot 0 holds the Boolean return
' and the later slots hold the ByRef values. BuyProductAsync sends the same array through
' InvokeAsync and passes completion to OnBuyProductOperationCompleted, which raises
' BuyProductCompleted. The cls classes are property bags that XmlSerializer fills or writes by
' property name in the service namespace. Each CompletedEventArgs class keeps the raw result array
' and casts one slot per property, after RaiseExceptionIfNecessary has rethrown a stored error or
' cancellation.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace LandatorDBService
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Raised once for each finished BuyProductAsync call, from OnBuyProductOperationCompleted.
        ''' Handlers receive an args object built from the call's result array, error, cancellation
        ''' flag and userState. A call that completes while no handler is attached is dropped
        ''' without notice, so attach handlers before calling BuyProductAsync.
        ''' </summary>
        Public Event BuyProductCompleted As BuyProductCompletedEventHandler
        
        ''' <summary>
        ''' Blocking call for the BuyProduct operation. The attribute fixes the SOAPAction header
        ''' and the request and response namespaces. With literal use and wrapped style, each
        ''' argument becomes a child element named after its parameter, inside one element named
        ''' after the operation. Renaming a parameter or changing a namespace here changes the XML
        ''' on the wire, and the server would then no longer match the request. The method returns
        ''' the service's Boolean answer and writes the service's message back into strErrorMsg.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.example/LandatorDBService/BuyProduct", RequestNamespace:="http://www.landator.example/LandatorDBService", ResponseNamespace:="http://www.landator.example/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuyProduct(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal c_id As Integer, ByVal dealer_price As String, ByVal retail_price As String, ByVal strDesc As String, ByRef strErrorMsg As String) As Boolean
            ' Invoke finds this method by name and serialises the object array by position against
            ' the declared parameters, so the array order must match the signature. It then posts
            ' the request and blocks until the reply arrives. strErrorMsg is sent as well, because
            ' a ByRef parameter travels both in and out. A SOAP fault or a transport failure
            ' surfaces as an exception here, and strErrorMsg then keeps the value the caller
            ' passed.
            Dim results() As Object = Me.Invoke("BuyProduct", New Object() {name, passwd, snr, c_id, dealer_price, retail_price, strDesc, strErrorMsg})
            ' The result array holds the return value first and then each ByRef parameter in
            ' declared order. strErrorMsg is the only ByRef parameter here, so it sits in slot 1.
            ' It is copied back before the return, so the caller sees the message even when the
            ' result is False.
            strErrorMsg = CType(results(1),String)
            ' CType unboxes slot 0. A failed call never reaches this line because Invoke has
            ' already thrown, so True or False here is always the service's own answer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts BuyProduct without blocking and without a userState. strErrorMsg is ByVal in this
        ''' overload, so the message the service sends back cannot reach the caller through this
        ''' parameter. It comes back only inside the results handed to BuyProductCompleted.
        ''' </summary>
        Public Overloads Sub BuyProductAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal c_id As Integer, ByVal dealer_price As String, ByVal retail_price As String, ByVal strDesc As String, ByVal strErrorMsg As String)
            ' Delegates to the full overload with Nothing as userState, so the completion event
            ' cannot tell this call apart from others started the same way.
            Me.BuyProductAsync(name, passwd, snr, c_id, dealer_price, retail_price, strDesc, strErrorMsg, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full asynchronous form. userState goes to InvokeAsync untouched and comes back on the
        ''' completion event. This lets a caller with several calls in flight match each result to
        ''' its request, and lets CancelAsync pick out one call.
        ''' </summary>
        Public Overloads Sub BuyProductAsync(ByVal name As String, ByVal passwd As String, ByVal snr As Integer, ByVal c_id As Integer, ByVal dealer_price As String, ByVal retail_price As String, ByVal strDesc As String, ByVal strErrorMsg As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and kept in
            ' BuyProductOperationCompleted. Later calls reuse that delegate instead of allocating
            ' a new one each time.
            If (Me.BuyProductOperationCompleted Is Nothing) Then
                Me.BuyProductOperationCompleted = AddressOf Me.OnBuyProductOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange ends, it calls the delegate with an
            ' InvokeCompletedEventArgs that holds the result array, any error and the cancellation
            ' flag. The argument order is the same as in BuyProduct, so in the results slot 0 is
            ' again the Boolean and slot 1 the message.
            Me.InvokeAsync("BuyProduct", New Object() {name, passwd, snr, c_id, dealer_price, retail_price, strDesc, strErrorMsg}, Me.BuyProductOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped callback from InvokeAsync to the typed BuyProductCompleted event. It
        ''' runs once for each finished call, whether that call succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnBuyProductOperationCompleted(ByVal arg As Object)
            ' BuyProductCompletedEvent is the hidden field that Visual Basic creates for the
            ' BuyProductCompleted event, and it is Nothing while no handler is attached. The check
            ' skips building an args object that nobody would read. As a result, an error from a
            ' call that finishes with no handler attached is never seen.
            If (Not (Me.BuyProductCompletedEvent) Is Nothing) Then
                ' The callback parameter is typed Object, so the argument is cast back to the
                ' InvokeCompletedEventArgs that InvokeAsync passes to its callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are copied into the operation's own args type, so handlers read
                ' a typed result. When Error is set or Cancelled is True, the results are not a
                ' real reply, so handlers should check those two first.
                RaiseEvent BuyProductCompleted(Me, New BuyProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base method under the same signature and forwards to it unchanged.
        ''' MyBase.CancelAsync aborts the pending call that was started with the same userState.
        ''' That call still completes through its callback, with Cancelled set to True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Tells whether a URL names the host localhost on a port of 1024 or above. A URL with host
        ''' localhost and port 8080 gives True. So does LOCALHOST with port 8080, because the host
        ''' test ignores case. A localhost URL without a port uses the http default of 80 and gives
        ''' False. A loopback address written as numbers also gives False, because only the host
        ''' name is compared.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the empty string return False before the Uri constructor runs, because
            ' that constructor rejects both.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a relative or malformed URL. A non-empty
            ' string that is not an absolute URI therefore ends in an exception rather than in
            ' False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port when the URL names one, otherwise the scheme's default: 80
            ' for http, 443 for https. A URL without a port therefore never reaches 1024.
            ' OrdinalIgnoreCase makes the host comparison independent of both the current culture
            ' and letter case.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Both conditions must hold. A localhost host on port 80, or any other host on
                ' port 8080, falls through to the False below.
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' One row of the list read by GetLandatorListCompletedEventArgs and
    ''' GetLandatorList2CompletedEventArgs, which cast slot 1 to an array of this type. Like every
    ''' data class in this namespace, it carries XmlTypeAttribute with the service namespace, so
    ''' XmlSerializer binds it only to elements in that namespace. SerializableAttribute also allows
    ''' binary serialization of the backing fields, and DebuggerStepThrough makes the debugger step
    ''' over the accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsLandatorListItem
        
        ''' <summary>
        ''' sn is an Integer, so a reply value above 2,147,483,647 makes deserialization fail. A
        ''' missing element leaves 0, which cannot be told apart from a real 0.
        ''' </summary>
        Private snField As Integer
        
        ''' <summary>
        ''' c_id arrives as text, while BuyProduct sends c_id as an Integer. Convert it with
        ''' Integer.TryParse before passing it back, and handle text that is not a number.
        ''' </summary>
        Private c_idField As String
        
        ''' <summary>
        ''' ship_date is a Date read from an xs:dateTime element. If the element is absent, the
        ''' field keeps Date.MinValue, which code can test to detect a missing date.
        ''' </summary>
        Private ship_dateField As Date
        
        Private typeField As String
        
        ''' <summary>
        ''' status is text, so any comparison must match the service's exact spelling and case. An
        ''' absent element leaves Nothing, while an empty element gives String.Empty.
        ''' </summary>
        Private statusField As String
        
        ''' <summary>
        ''' XmlSerializer reads xs:boolean, which accepts true, false, 1 and 0. Any other text in
        ''' the element fails deserialization.
        ''' </summary>
        Private isA3Field As Boolean
        
        ''' <summary>
        ''' XmlSerializer reads and writes the public properties, not the private fields behind
        ''' them. Renaming a property changes the element name it binds to, while renaming a field
        ''' does not.
        ''' </summary>
        Public Property sn() As Integer
            Get
                Return Me.snField
            End Get
            Set
                Me.snField = value
            End Set
        End Property
        
        Public Property c_id() As String
            Get
                Return Me.c_idField
            End Get
            Set
                Me.c_idField = value
            End Set
        End Property
        
        Public Property ship_date() As Date
            Get
                Return Me.ship_dateField
            End Get
            Set
                Me.ship_dateField = value
            End Set
        End Property
        
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property isA3() As Boolean
            Get
                Return Me.isA3Field
            End Get
            Set
                Me.isA3Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Licence data with mixed types. autoscan, presenter, landator, landatorX, landatorG,
    ''' exactScan and pdfplus are Strings. The protection period is a pair of Dates with two Boolean
    ''' flags, and pdfplus_allowed is an Integer. pdfplus and pdfplus_allowed share a stem but
    ''' differ in type, so comparing them needs a conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsLicence
        
        Private autoscanField As String
        
        Private presenterField As String
        
        Private landatorField As String
        
        Private landatorXField As String
        
        Private landatorGField As String
        
        ''' <summary>
        ''' protection_begin and protection_end are read independently, and nothing here keeps begin
        ''' before end. Code that uses the period should check the order itself. A missing element
        ''' leaves Date.MinValue.
        ''' </summary>
        Private protection_beginField As Date
        
        Private protection_endField As Date
        
        ''' <summary>
        ''' protection_active and protection_valid_date are separate flags taken from the reply.
        ''' This class does not derive either flag from the two dates, so a flag can disagree with a
        ''' check of the dates against the current clock.
        ''' </summary>
        Private protection_activeField As Boolean
        
        Private protection_valid_dateField As Boolean
        
        Private exactScanField As String
        
        ''' <summary>
        ''' pdfplus_allowed defaults to 0 when the element is missing, and a non-integer value in
        ''' the reply fails deserialization.
        ''' </summary>
        Private pdfplus_allowedField As Integer
        
        Private pdfplusField As String
        
        ''' <summary>
        ''' Each accessor pair only stores and returns its field. No property in this class checks
        ''' or trims its value, so empty strings and Nothing pass through as received.
        ''' </summary>
        Public Property autoscan() As String
            Get
                Return Me.autoscanField
            End Get
            Set
                Me.autoscanField = value
            End Set
        End Property
        
        Public Property presenter() As String
            Get
                Return Me.presenterField
            End Get
            Set
                Me.presenterField = value
            End Set
        End Property
        
        Public Property landator() As String
            Get
                Return Me.landatorField
            End Get
            Set
                Me.landatorField = value
            End Set
        End Property
        
        Public Property landatorX() As String
            Get
                Return Me.landatorXField
            End Get
            Set
                Me.landatorXField = value
            End Set
        End Property
        
        Public Property landatorG() As String
            Get
                Return Me.landatorGField
            End Get
            Set
                Me.landatorGField = value
            End Set
        End Property
        
        Public Property protection_begin() As Date
            Get
                Return Me.protection_beginField
            End Get
            Set
                Me.protection_beginField = value
            End Set
        End Property
        
        Public Property protection_end() As Date
            Get
                Return Me.protection_endField
            End Get
            Set
                Me.protection_endField = value
            End Set
        End Property
        
        Public Property protection_active() As Boolean
            Get
                Return Me.protection_activeField
            End Get
            Set
                Me.protection_activeField = value
            End Set
        End Property
        
        Public Property protection_valid_date() As Boolean
            Get
                Return Me.protection_valid_dateField
            End Get
            Set
                Me.protection_valid_dateField = value
            End Set
        End Property
        
        Public Property exactScan() As String
            Get
                Return Me.exactScanField
            End Get
            Set
                Me.exactScanField = value
            End Set
        End Property
        
        Public Property pdfplus_allowed() As Integer
            Get
                Return Me.pdfplus_allowedField
            End Get
            Set
                Me.pdfplus_allowedField = value
            End Set
        End Property
        
        Public Property pdfplus() As String
            Get
                Return Me.pdfplusField
            End Get
            Set
                Me.pdfplusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Ten text slots, t_1 to t_10, with no array behind them. Code that walks them must name each
    ''' property in turn. An eleventh slot needs both a field and a property whose name matches the
    ''' element in the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsLandatorLabel
        
        Private t_1Field As String
        
        Private t_2Field As String
        
        Private t_3Field As String
        
        Private t_4Field As String
        
        Private t_5Field As String
        
        Private t_6Field As String
        
        Private t_7Field As String
        
        Private t_8Field As String
        
        Private t_9Field As String
        
        Private t_10Field As String
        
        ''' <summary>
        ''' The numeric suffix is part of the element name. t_1 binds only to an element named t_1,
        ''' and an element named t_01 would be ignored.
        ''' </summary>
        Public Property t_1() As String
            Get
                Return Me.t_1Field
            End Get
            Set
                Me.t_1Field = value
            End Set
        End Property
        
        Public Property t_2() As String
            Get
                Return Me.t_2Field
            End Get
            Set
                Me.t_2Field = value
            End Set
        End Property
        
        Public Property t_3() As String
            Get
                Return Me.t_3Field
            End Get
            Set
                Me.t_3Field = value
            End Set
        End Property
        
        Public Property t_4() As String
            Get
                Return Me.t_4Field
            End Get
            Set
                Me.t_4Field = value
            End Set
        End Property
        
        Public Property t_5() As String
            Get
                Return Me.t_5Field
            End Get
            Set
                Me.t_5Field = value
            End Set
        End Property
        
        Public Property t_6() As String
            Get
                Return Me.t_6Field
            End Get
            Set
                Me.t_6Field = value
            End Set
        End Property
        
        Public Property t_7() As String
            Get
                Return Me.t_7Field
            End Get
            Set
                Me.t_7Field = value
            End Set
        End Property
        
        Public Property t_8() As String
            Get
                Return Me.t_8Field
            End Get
            Set
                Me.t_8Field = value
            End Set
        End Property
        
        Public Property t_9() As String
            Get
                Return Me.t_9Field
            End Get
            Set
                Me.t_9Field = value
            End Set
        End Property
        
        Public Property t_10() As String
            Get
                Return Me.t_10Field
            End Get
            Set
                Me.t_10Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Every price here is a String, with retail and dealer values side by side for each product,
    ''' plus landatorR and the protection pair. No arithmetic happens in this class, so any sum or
    ''' comparison needs the text parsed first, using the number format of the reply. BuyProduct
    ''' also takes its prices as Strings, so a value read here can be passed through unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsLandatorPrices
        
        Private landator_retailField As String
        
        Private autoscan_retailField As String
        
        Private presenter_retailField As String
        
        Private landator2sceyeX_retailField As String
        
        Private landator_dealerField As String
        
        Private autoscan_dealerField As String
        
        Private presenter_dealerField As String
        
        Private landator2sceyeX_dealerField As String
        
        Private landatorRField As String
        
        Private protection_retailField As String
        
        Private protection_dealerField As String
        
        ''' <summary>
        ''' An absent price element leaves Nothing, not String.Empty. Parsing code should handle
        ''' both before calling Decimal.Parse, which throws on either.
        ''' </summary>
        Public Property landator_retail() As String
            Get
                Return Me.landator_retailField
            End Get
            Set
                Me.landator_retailField = value
            End Set
        End Property
        
        Public Property autoscan_retail() As String
            Get
                Return Me.autoscan_retailField
            End Get
            Set
                Me.autoscan_retailField = value
            End Set
        End Property
        
        Public Property presenter_retail() As String
            Get
                Return Me.presenter_retailField
            End Get
            Set
                Me.presenter_retailField = value
            End Set
        End Property
        
        Public Property landator2sceyeX_retail() As String
            Get
                Return Me.landator2sceyeX_retailField
            End Get
            Set
                Me.landator2sceyeX_retailField = value
            End Set
        End Property
        
        Public Property landator_dealer() As String
            Get
                Return Me.landator_dealerField
            End Get
            Set
                Me.landator_dealerField = value
            End Set
        End Property
        
        Public Property autoscan_dealer() As String
            Get
                Return Me.autoscan_dealerField
            End Get
            Set
                Me.autoscan_dealerField = value
            End Set
        End Property
        
        Public Property presenter_dealer() As String
            Get
                Return Me.presenter_dealerField
            End Get
            Set
                Me.presenter_dealerField = value
            End Set
        End Property
        
        Public Property landator2sceyeX_dealer() As String
            Get
                Return Me.landator2sceyeX_dealerField
            End Get
            Set
                Me.landator2sceyeX_dealerField = value
            End Set
        End Property
        
        Public Property landatorR() As String
            Get
                Return Me.landatorRField
            End Get
            Set
                Me.landatorRField = value
            End Set
        End Property
        
        Public Property protection_retail() As String
            Get
                Return Me.protection_retailField
            End Get
            Set
                Me.protection_retailField = value
            End Set
        End Property
        
        Public Property protection_dealer() As String
            Get
                Return Me.protection_dealerField
            End Get
            Set
                Me.protection_dealerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' XmlSerializer takes element names from the property names, and XML names are case-sensitive.
    ''' The capitalised Generation and Typ must therefore stay capitalised. Lowering them to match
    ''' typ in other classes would stop these values being read. In this class isA3 is an Integer
    ''' and ship_date is a String, while clsLandatorListItem holds them as Boolean and Date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsLandatorDetails
        
        ''' <summary>
        ''' Generation defaults to 0 when its element is missing, which cannot be told apart from a
        ''' real value of 0.
        ''' </summary>
        Private generationField As Integer
        
        Private typField As String
        
        ''' <summary>
        ''' light is a Boolean, while primeLight below is an Integer. They are separate elements,
        ''' and nothing in this class links one to the other.
        ''' </summary>
        Private lightField As Boolean
        
        Private colorField As String
        
        ''' <summary>
        ''' c_note and note are two separate String elements. An absent element leaves Nothing
        ''' rather than String.Empty.
        ''' </summary>
        Private c_noteField As String
        
        Private noteField As String
        
        Private c_idField As String
        
        ''' <summary>
        ''' ship_date is passed on exactly as written in the reply. Turning it into a Date needs a
        ''' parse whose format matches that text, and a mismatch fails only where the caller parses
        ''' it.
        ''' </summary>
        Private ship_dateField As String
        
        ''' <summary>
        ''' isA3 is an Integer here but a Boolean in clsLandatorListItem and clsCamForList. Moving
        ''' the flag between these classes needs an explicit conversion.
        ''' </summary>
        Private isA3Field As Integer
        
        ''' <summary>
        ''' lensVersion and primeLight are Integers and read as 0 when their elements are missing.
        ''' </summary>
        Private lensVersionField As Integer
        
        Private primeLightField As Integer
        
        Public Property Generation() As Integer
            Get
                Return Me.generationField
            End Get
            Set
                Me.generationField = value
            End Set
        End Property
        
        Public Property Typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
            End Set
        End Property
        
        Public Property light() As Boolean
            Get
                Return Me.lightField
            End Get
            Set
                Me.lightField = value
            End Set
        End Property
        
        Public Property color() As String
            Get
                Return Me.colorField
            End Get
            Set
                Me.colorField = value
            End Set
        End Property
        
        Public Property c_note() As String
            Get
                Return Me.c_noteField
            End Get
            Set
                Me.c_noteField = value
            End Set
        End Property
        
        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
        
        Public Property c_id() As String
            Get
                Return Me.c_idField
            End Get
            Set
                Me.c_idField = value
            End Set
        End Property
        
        Public Property ship_date() As String
            Get
                Return Me.ship_dateField
            End Get
            Set
                Me.ship_dateField = value
            End Set
        End Property
        
        Public Property isA3() As Integer
            Get
                Return Me.isA3Field
            End Get
            Set
                Me.isA3Field = value
            End Set
        End Property
        
        Public Property lensVersion() As Integer
            Get
                Return Me.lensVersionField
            End Get
            Set
                Me.lensVersionField = value
            End Set
        End Property
        
        Public Property primeLight() As Integer
            Get
                Return Me.primeLightField
            End Get
            Set
                Me.primeLightField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One dated history entry. h_date is a Date, and typ, typ_desc and note are Strings. An entry
    ''' whose h_date element is missing keeps Date.MinValue, so it sorts ahead of every real entry
    ''' when a list is ordered by date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsHistory
        
        Private h_dateField As Date
        
        Private typField As String
        
        Private typ_descField As String
        
        Private noteField As String
        
        Public Property h_date() As Date
            Get
                Return Me.h_dateField
            End Get
            Set
                Me.h_dateField = value
            End Set
        End Property
        
        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
            End Set
        End Property
        
        Public Property typ_desc() As String
            Get
                Return Me.typ_descField
            End Get
            Set
                Me.typ_descField = value
            End Set
        End Property
        
        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One sale: s_date is a Date, sn an Integer, and desc and price are Strings. Because price
    ''' stays text, totalling a list of these items needs each price parsed first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsSalesItem
        
        ''' <summary>
        ''' A missing s_date element leaves Date.MinValue, which places the sale first in any date
        ''' order.
        ''' </summary>
        Private s_dateField As Date
        
        Private snField As Integer
        
        Private descField As String
        
        Private priceField As String
        
        Public Property s_date() As Date
            Get
                Return Me.s_dateField
            End Get
            Set
                Me.s_dateField = value
            End Set
        End Property
        
        Public Property sn() As Integer
            Get
                Return Me.snField
            End Get
            Set
                Me.snField = value
            End Set
        End Property
        
        Public Property desc() As String
            Get
                Return Me.descField
            End Get
            Set
                Me.descField = value
            End Set
        End Property
        
        Public Property price() As String
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The element name follows the property name C_ID, not the backing field c_IDField. C_ID is an
    ''' Integer here, while clsLandatorListItem and clsLandatorSearch hold c_id as a String. Convert
    ''' before comparing the two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsDistributor
        
        ''' <summary>
        ''' id and C_ID are two distinct Integer elements. Both read as 0 when missing, so 0 cannot
        ''' serve as proof that a value was sent.
        ''' </summary>
        Private idField As Integer
        
        Private nameField As String
        
        Private login_nameField As String
        
        Private c_IDField As Integer
        
        ''' <summary>
        ''' tax is an Integer, so the value in the reply must be a whole number or deserialization
        ''' fails. A missing element reads as 0.
        ''' </summary>
        Private taxField As Integer
        
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property login_name() As String
            Get
                Return Me.login_nameField
            End Get
            Set
                Me.login_nameField = value
            End Set
        End Property
        
        Public Property C_ID() As Integer
            Get
                Return Me.c_IDField
            End Get
            Set
                Me.c_IDField = value
            End Set
        End Property
        
        Public Property tax() As Integer
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' sn is a String here, while clsSalesItem, clsServiceCase and clsLandatorSearch carry sn as an
    ''' Integer. c_id is an Integer here but a String in clsLandatorListItem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsBookItem
        
        Private c_idField As Integer
        
        ''' <summary>
        ''' transactions, desc, price and booked are Strings and arrive unparsed. payed is the only
        ''' Date in this class.
        ''' </summary>
        Private transactionsField As String
        
        Private descField As String
        
        Private priceField As String
        
        ''' <summary>
        ''' payed reads as Date.MinValue when the element is missing. booked below is a String, so
        ''' the two carry their values in different forms.
        ''' </summary>
        Private payedField As Date
        
        Private bookedField As String
        
        Private snField As String
        
        Public Property c_id() As Integer
            Get
                Return Me.c_idField
            End Get
            Set
                Me.c_idField = value
            End Set
        End Property
        
        Public Property transactions() As String
            Get
                Return Me.transactionsField
            End Get
            Set
                Me.transactionsField = value
            End Set
        End Property
        
        Public Property desc() As String
            Get
                Return Me.descField
            End Get
            Set
                Me.descField = value
            End Set
        End Property
        
        Public Property price() As String
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        Public Property payed() As Date
            Get
                Return Me.payedField
            End Get
            Set
                Me.payedField = value
            End Set
        End Property
        
        Public Property booked() As String
            Get
                Return Me.bookedField
            End Get
            Set
                Me.bookedField = value
            End Set
        End Property
        
        Public Property sn() As String
            Get
                Return Me.snField
            End Get
            Set
                Me.snField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Short list entry made of snr, typ text and the Boolean isA3. snr is a Long, which is wider
    ''' than the Integer snr that BuyProduct accepts. A value such as 3,000,000,000 fits here, but
    ''' CInt overflows when handing it to BuyProduct.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsCamForList
        
        ''' <summary>
        ''' A missing snr element leaves 0. Long accepts values up to 9,223,372,036,854,775,807.
        ''' </summary>
        Private snrField As Long
        
        Private typField As String
        
        Private isA3Field As Boolean
        
        Public Property snr() As Long
            Get
                Return Me.snrField
            End Get
            Set
                Me.snrField = value
            End Set
        End Property
        
        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
            End Set
        End Property
        
        Public Property isA3() As Boolean
            Get
                Return Me.isA3Field
            End Get
            Set
                Me.isA3Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry in clsInvPart.part_data_list, holding only scalars: three Integers, a Date and two
    ''' Strings. inv_type is a number rather than text, so comparisons against it use integers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsInvPartData
        
        Private inventur_dataField As Integer
        
        Private inv_typeField As Integer
        
        ''' <summary>
        ''' inv_date reads as Date.MinValue when its element is missing.
        ''' </summary>
        Private inv_dateField As Date
        
        Private inv_nameField As String
        
        Private inv_noticeField As String
        
        ''' <summary>
        ''' inv_number and inventur_data are separate Integer elements that both read as 0 when
        ''' absent.
        ''' </summary>
        Private inv_numberField As Integer
        
        Public Property inventur_data() As Integer
            Get
                Return Me.inventur_dataField
            End Get
            Set
                Me.inventur_dataField = value
            End Set
        End Property
        
        Public Property inv_type() As Integer
            Get
                Return Me.inv_typeField
            End Get
            Set
                Me.inv_typeField = value
            End Set
        End Property
        
        Public Property inv_date() As Date
            Get
                Return Me.inv_dateField
            End Get
            Set
                Me.inv_dateField = value
            End Set
        End Property
        
        Public Property inv_name() As String
            Get
                Return Me.inv_nameField
            End Get
            Set
                Me.inv_nameField = value
            End Set
        End Property
        
        Public Property inv_notice() As String
            Get
                Return Me.inv_noticeField
            End Get
            Set
                Me.inv_noticeField = value
            End Set
        End Property
        
        Public Property inv_number() As Integer
            Get
                Return Me.inv_numberField
            End Get
            Set
                Me.inv_numberField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A part with part_name, part_id, part_min_level, start_bestand, two Dates and a nested array
    ''' of clsInvPartData entries. That array is the only collection held by any of the data classes
    ''' in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsInvPart
        
        Private part_nameField As String
        
        Private part_idField As Integer
        
        ''' <summary>
        ''' part_min_level and start_bestand are both Integers. This class does not compare them or
        ''' compute anything from part_data_list, so such checks fall to the caller.
        ''' </summary>
        Private part_min_levelField As Integer
        
        Private start_bestandField As Integer
        
        ''' <summary>
        ''' last_invent_date and last_buch_date are read independently. Each reads as Date.MinValue
        ''' when its element is missing.
        ''' </summary>
        Private last_invent_dateField As Date
        
        Private last_buch_dateField As Date
        
        ''' <summary>
        ''' XmlSerializer writes this array as one wrapper element holding one element per item. A
        ''' missing wrapper leaves the field Nothing, while an empty wrapper gives an array of
        ''' length 0, so callers must test for Nothing before looping.
        ''' </summary>
        Private part_data_listField() As clsInvPartData
        
        Public Property part_name() As String
            Get
                Return Me.part_nameField
            End Get
            Set
                Me.part_nameField = value
            End Set
        End Property
        
        Public Property part_id() As Integer
            Get
                Return Me.part_idField
            End Get
            Set
                Me.part_idField = value
            End Set
        End Property
        
        Public Property part_min_level() As Integer
            Get
                Return Me.part_min_levelField
            End Get
            Set
                Me.part_min_levelField = value
            End Set
        End Property
        
        Public Property start_bestand() As Integer
            Get
                Return Me.start_bestandField
            End Get
            Set
                Me.start_bestandField = value
            End Set
        End Property
        
        Public Property last_invent_date() As Date
            Get
                Return Me.last_invent_dateField
            End Get
            Set
                Me.last_invent_dateField = value
            End Set
        End Property
        
        Public Property last_buch_date() As Date
            Get
                Return Me.last_buch_dateField
            End Get
            Set
                Me.last_buch_dateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself, because arrays are reference types. A caller
        ''' that replaces an item therefore changes what this object will serialize next.
        ''' </summary>
        Public Property part_data_list() As clsInvPartData()
            Get
                Return Me.part_data_listField
            End Get
            Set
                Me.part_data_listField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs an index and an id with a short note and a scan date held as a String. index and id
    ''' are separate Integers, and nothing here ties one to the other, so each lookup must state
    ''' which of the two it uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsDataItemId
        
        Private indexField As Integer
        
        Private shortNoteField As String
        
        ''' <summary>
        ''' scan_date is text and is not checked as a date when read. An unparsable value fails only
        ''' where the caller parses it, unlike the Date-typed ship_date in clsLandatorListItem.
        ''' </summary>
        Private scan_dateField As String
        
        Private idField As Integer
        
        Public Property index() As Integer
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
            End Set
        End Property
        
        Public Property shortNote() As String
            Get
                Return Me.shortNoteField
            End Get
            Set
                Me.shortNoteField = value
            End Set
        End Property
        
        Public Property scan_date() As String
            Get
                Return Me.scan_dateField
            End Get
            Set
                Me.scan_dateField = value
            End Set
        End Property
        
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries an Integer sn, a String c_id and a String name. When serialized, an unset sn is
    ''' written as 0 rather than left out, because an Integer has no empty state. The two String
    ''' fields are omitted when they are Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsLandatorSearch
        
        Private snField As Integer
        
        Private c_idField As String
        
        Private nameField As String
        
        Public Property sn() As Integer
            Get
                Return Me.snField
            End Get
            Set
                Me.snField = value
            End Set
        End Property
        
        Public Property c_id() As String
            Get
                Return Me.c_idField
            End Get
            Set
                Me.c_idField = value
            End Set
        End Property
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One dated entry of a service case, with an Integer id, typ and note as text, and case_date
    ''' as a Date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsServiceCaseDetails
        
        Private idField As Integer
        
        Private typField As String
        
        Private noteField As String
        
        ''' <summary>
        ''' case_date reads as Date.MinValue when its element is missing, so such an entry sorts
        ''' first in a date-ordered list.
        ''' </summary>
        Private case_dateField As Date
        
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
            End Set
        End Property
        
        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
        
        Public Property case_date() As Date
            Get
                Return Me.case_dateField
            End Get
            Set
                Me.case_dateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Service case row that GetOpenServiceListCompletedEventArgs reads by casting slot 1 to an
    ''' array of this type. It holds two Integer identifiers, id and service_case_id, which are
    ''' separate elements. It also holds an Integer sn, unlike the String sn in clsBookItem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsServiceCase
        
        Private idField As Integer
        
        Private snField As Integer
        
        Private typField As String
        
        Private noteField As String
        
        ''' <summary>
        ''' service_case_id reads as 0 when missing, the same as id, so a 0 in either field does not
        ''' show which of the two was sent.
        ''' </summary>
        Private service_case_idField As Integer
        
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property sn() As Integer
            Get
                Return Me.snField
            End Get
            Set
                Me.snField = value
            End Set
        End Property
        
        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
            End Set
        End Property
        
        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
        
        Public Property service_case_id() As Integer
            Get
                Return Me.service_case_idField
            End Get
            Set
                Me.service_case_idField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' type is an Integer here, while clsLandatorListItem.type is a String. The two cannot be
    ''' compared directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.landator.example/LandatorDBService")>  _
    Public Class clsServiceText
        
        ''' <summary>
        ''' type reads as 0 when the element is missing. A non-integer value in the reply fails
        ''' deserialization.
        ''' </summary>
        Private typeField As Integer
        
        Private textField As String
        
        Public Property type() As Integer
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property text() As String
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLandatorListCompletedEventHandler(ByVal sender As Object, ByVal e As GetLandatorListCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for the GetLandatorList operation. The result array has the same layout as
    ''' in BuyProduct: slot 0 holds the Boolean return and slot 1 the list. Both properties throw
    ''' instead of returning a value when the call failed or was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetLandatorListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw array from the call, kept as received. Each property casts one slot every time
        ''' it is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly. The base constructor stores exception,
        ''' cancelled and userState, which back RaiseExceptionIfNecessary and the public Error,
        ''' Cancelled and UserState properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the call failed, and an InvalidOperationException when it was cancelled.
                ' Otherwise it returns, and the cast below runs.
                Me.RaiseExceptionIfNecessary
                ' CType unboxes the stored Boolean. If the slot holds Nothing, CType yields False
                ' rather than throwing.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' The list of clsLandatorListItem rows from slot 1. It is guarded by the same throw as
        ''' Result, so a failed call never returns a half-filled list.
        ''' </summary>
        Public ReadOnly Property landator_list() As clsLandatorListItem()
            Get
                Me.RaiseExceptionIfNecessary
                ' Casting Nothing to an array type gives Nothing, so a reply without a list
                ' element returns Nothing here. An empty list element gives an array of length 0.
                Return CType(Me.results(1),clsLandatorListItem())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLandatorList2CompletedEventHandler(ByVal sender As Object, ByVal e As GetLandatorList2CompletedEventArgs)
    
    ''' <summary>
    ''' This class has the same shape as GetLandatorListCompletedEventArgs but stays a separate
    ''' type, because each operation has its own completion args class. Changing one does not change
    ''' the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetLandatorList2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same slot layout as GetLandatorListCompletedEventArgs: slot 0 holds the Boolean, slot 1
        ''' the list.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on error or cancellation before unboxing slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Shares clsLandatorListItem with GetLandatorList, so a change to that class affects the
        ''' rows of both operations.
        ''' </summary>
        Public ReadOnly Property landator_list() As clsLandatorListItem()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),clsLandatorListItem())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetCamSumsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCamSumsCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args whose result array has three slots: the Boolean at 0, retail at 1 and dealer
    ''' at 2. Both sums are Strings, so swapping the indexes in retail and dealer would swap the two
    ''' values without any error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetCamSumsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads slot 1 only after the error check. The text is returned as received and needs
        ''' parsing before any arithmetic.
        ''' </summary>
        Public ReadOnly Property retail() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads slot 2, the last slot, only after the error check, just as retail reads slot 1.
        ''' </summary>
        Public ReadOnly Property dealer() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GenerateTranCompletedEventHandler(ByVal sender As Object, ByVal e As GenerateTranCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args with two slots: the Boolean at 0 and the tran text at 1. tran is read only
    ''' after RaiseExceptionIfNecessary, so a failed call never yields a value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GenerateTranCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns Nothing when the reply carries no tran element.
        ''' </summary>
        Public ReadOnly Property tran() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SetBookDateCompletedEventHandler(ByVal sender As Object, ByVal e As SetBookDateCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args that expose only the Boolean at slot 0. This is the only args class here
    ''' with no list or text property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SetBookDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A False here is the service's answer to a call that did complete. A failed or cancelled
        ''' call throws from RaiseExceptionIfNecessary instead.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetServiceTextListCompletedEventHandler(ByVal sender As Object, ByVal e As GetServiceTextListCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args whose slot 1 holds an array of clsServiceText, each with an Integer type and
    ''' its text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetServiceTextListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' May return Nothing when the reply has no list element, so callers should test for it
        ''' before looping.
        ''' </summary>
        Public ReadOnly Property service_text_list() As clsServiceText()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),clsServiceText())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetOpenServiceListCompletedEventHandler(ByVal sender As Object, ByVal e As GetOpenServiceListCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args with the Boolean at slot 0 and an array at slot 1. Callers read the rows
    ''' through hist_list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetOpenServiceListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' hist_list is typed clsServiceCase(), not clsHistory(), so each row carries id, sn, typ,
        ''' note and service_case_id. It returns Nothing when the reply holds no list element.
        ''' </summary>
        Public ReadOnly Property hist_list() As clsServiceCase()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),clsServiceCase())
            End Get
        End Property
    End Class
    
End Namespace
