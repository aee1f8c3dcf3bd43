' Delivers the outcome of asynchronous web service calls to their completion handlers. Each class
' wraps the object array of one operation's return values together with the call's error,
' cancellation flag and caller state. Each delegate is the handler signature for one operation's
' completion event. Code in the same assembly builds an instance through the Friend constructor
' once a call finishes, and the handler then reads typed properties, each of which casts one fixed
' slot of that array. Slot 0 is the Boolean Result in every class here, and every getter first
' calls RaiseExceptionIfNecessary, so reading any value of a failed or cancelled call throws
' instead of returning data.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace LandatorDBService
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetServiceCaseDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetServiceCaseDetailsCompletedEventArgs)
    
    ''' <summary>
    ''' Result and detail_list read slots 0 and 1 of one shared array. The debugger attribute makes
    ''' stepping skip these getters, and the designer category keeps design-time tooling from
    ''' opening the class as a visual component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetServiceCaseDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the service's return values in position order. It is private and assigned only in
        ''' the constructor, so every property read sees the same array for the life of the
        ''' instance.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code inside this assembly can create an instance. The caller passes the
        ''' raw return array plus the outcome of the call, and nothing here checks that the array
        ''' exists or is long enough.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception, cancelled and userState as Error, Cancelled and
            ' UserState, and RaiseExceptionIfNecessary reads the first two later.
            MyBase.New(exception, cancelled, userState)
            ' Stores a reference to the caller's array, not a copy, so any later change to that
            ' array changes what the properties return.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 is the operation's Boolean return value. CType from Object uses the VB
        ''' conversion, so an empty slot (Nothing) reads as False, the same as a real False.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Runs before any indexing. When Error is set, it throws a
                ' TargetInvocationException that wraps Error; otherwise, when Cancelled is set, it
                ' throws InvalidOperationException. Because of this order, a failed call whose
                ' array is Nothing reports the service error rather than a NullReferenceException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 is cast to clsServiceCaseDetails(). This is a reference cast, so the handler gets
        ''' the same array instance that sits in slot 1, Nothing stays Nothing, and an array of
        ''' another element type throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property detail_list() As clsServiceCaseDetails()
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: for results = {True, arr}, where arr has three entries, Result is True
                ' and detail_list is arr with Length 3. For a results array of length 1, this
                ' index throws IndexOutOfRangeException.
                Return CType(Me.results(1),clsServiceCaseDetails())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetServiceCaseDetailsSnCompletedEventHandler(ByVal sender As Object, ByVal e As GetServiceCaseDetailsSnCompletedEventArgs)
    
    ''' <summary>
    ''' Same slot layout and element type as GetServiceCaseDetailsCompletedEventArgs. It is a
    ''' distinct type, so each operation's handler delegate accepts only its own arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetServiceCaseDetailsSnCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values by position: 0 is Result and 1 is detail_list. Nothing beyond slot 1 is
        ''' read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts the array as given. A short or missing array is only noticed when a property
        ''' indexes past it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the call outcome up so the base class can expose Error, Cancelled and
            ' UserState to the handler.
            MyBase.New(exception, cancelled, userState)
            ' Shares the caller's array instead of copying it.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Reads slot 0 only after the error and cancellation checks. An empty slot
                ' converts to False.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1. A handler that reads only Result never performs this cast, so a wrong element
        ''' type surfaces only on the first access to detail_list.
        ''' </summary>
        Public ReadOnly Property detail_list() As clsServiceCaseDetails()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),clsServiceCaseDetails())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub UpdateImageDataCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateImageDataCompletedEventArgs)
    
    ''' <summary>
    ''' Result-only layout: the array needs just one element, and any extra slots are ignored
    ''' because no property reads them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateImageDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Any array of length one or more satisfies this class. A length-zero array fails only
        ''' when Result is read, with IndexOutOfRangeException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed call throws here, so the handler never sees a Result for it.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {True} gives True. results = {Nothing} gives False through
                ' the VB conversion, which looks the same as a real False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub DeleteImageTempDataCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteImageTempDataCompletedEventArgs)
    
    ''' <summary>
    ''' One output slot: Result at index 0, read after the error and cancellation check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteImageTempDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does no validation. The array and the outcome values are stored as
        ''' passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws TargetInvocationException first if Error is set, then
                ' InvalidOperationException if Cancelled is set, before slot 0 is touched.
                Me.RaiseExceptionIfNecessary
                ' The Boolean comes from slot 0. A boxed Boolean passes through unchanged.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AddServiceCaseEventCompletedEventHandler(ByVal sender As Object, ByVal e As AddServiceCaseEventCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the only value exposed. Slot 0 must hold something convertible to Boolean, or
    ''' CType throws InvalidCastException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddServiceCaseEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reference. Later writes to the caller's array are visible through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {False} gives Result False with no exception, because neither
                ' Error nor Cancelled is set.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub IsCameraInDBCompletedEventHandler(ByVal sender As Object, ByVal e As IsCameraInDBCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the whole answer of this call. False may come from a stored False or from an empty
    ''' slot, and this class cannot tell the two apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IsCameraInDBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can build these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is converted by CType. Nothing becomes False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetCamTypCompletedEventHandler(ByVal sender As Object, ByVal e As GetCamTypCompletedEventArgs)
    
    ''' <summary>
    ''' Three slots: 0 is Result, 1 is IstTyp, 2 is SollTyp. Slots 1 and 2 are both String, so a
    ''' reversed order in the array would swap the two values without any compile-time error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCamTypCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Needs at least three elements for all properties to be readable. Each property fails on
        ''' its own when its slot is missing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are stored unchecked. Each getter validates only the call outcome, not the
        ''' array shape.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' The error and cancellation check comes before the Boolean cast, so a failed call
                ' never yields a Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as String.
        ''' </summary>
        Public ReadOnly Property IstTyp() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String returns Nothing for an empty slot, not an empty
                ' string, so a comparison of IstTyp with SollTyp may meet Nothing on either side.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property SollTyp() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {True, "A", "B"} gives IstTyp "A" and SollTyp "B". For an
                ' array of length 2, IstTyp reads fine but this index throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SetCamIstTypCompletedEventHandler(ByVal sender As Object, ByVal e As SetCamIstTypCompletedEventArgs)
    
    ''' <summary>
    ''' Result-only layout, read from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetCamIstTypCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the outcome and the array; no shape check is made.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 through the VB Boolean conversion.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub HasCameraServiceCaseCompletedEventHandler(ByVal sender As Object, ByVal e As HasCameraServiceCaseCompletedEventArgs)
    
    ''' <summary>
    ''' Slots 1 and 2 are both Integer, so only their order in the array tells service_case_id apart
    ''' from service_case_type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HasCameraServiceCaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout: 0 is Result, 1 is service_case_id, 2 is service_case_type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. The array must have at least three slots for every property to be
        ''' readable.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Boolean from slot 0. An empty slot reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as Integer.
        ''' </summary>
        Public ReadOnly Property service_case_id() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' CType from Object to Integer turns an empty slot into 0, which looks the same as
                ' a stored id of 0.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
        
        Public ReadOnly Property service_case_type() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {True, 42, 3} gives service_case_id 42 and service_case_type
                ' 3. A reversed array would report 3 and 42.
                Return CType(Me.results(2),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetServiceCaseEinDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetServiceCaseEinDateCompletedEventArgs)
    
    ''' <summary>
    ''' Two slots: 0 is Result and 1 is ein_date, a Date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetServiceCaseEinDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are stored without validation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Error and cancellation are checked before the Boolean cast.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as Date.
        ''' </summary>
        Public ReadOnly Property ein_date() As Date
            Get
                Me.RaiseExceptionIfNecessary
                ' CType from Object to Date uses the VB conversion: a boxed Date passes through
                ' unchanged, Nothing becomes the default Date value, and a String in the slot is
                ' parsed as a date.
                Return CType(Me.results(1),Date)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetServiceCaseTextCompletedEventHandler(ByVal sender As Object, ByVal e As GetServiceCaseTextCompletedEventArgs)
    
    ''' <summary>
    ''' Two slots: 0 is Result and 1 is text, a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetServiceCaseTextCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No copy of the array is made; the reference is kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to Boolean.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as String.
        ''' </summary>
        Public ReadOnly Property text() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty slot gives Nothing rather than an empty string. Example: results =
                ' {True, "x"} gives text "x".
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetServiceCaseLastStateCompletedEventHandler(ByVal sender As Object, ByVal e As GetServiceCaseLastStateCompletedEventArgs)
    
    ''' <summary>
    ''' Two slots: 0 is Result and 1 is state, an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetServiceCaseLastStateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The constructor stores the values as given; the getters do the checking.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0; Nothing reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as Integer.
        ''' </summary>
        Public ReadOnly Property state() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty slot converts to 0, the same as a stored 0. Example: results = {True,
                ' 5} gives state 5.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub ChangeServiceCaseTypeCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeServiceCaseTypeCompletedEventArgs)
    
    ''' <summary>
    ''' Two slots: 0 is Result and 1 is typ, an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChangeServiceCaseTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly constructs these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The error and cancellation check runs first, then slot 0 is cast.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as Integer.
        ''' </summary>
        Public ReadOnly Property typ() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {True, 2} gives typ 2. results = {True, Nothing} gives 0.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub OpenServiceCaseCompletedEventHandler(ByVal sender As Object, ByVal e As OpenServiceCaseCompletedEventArgs)
    
    ''' <summary>
    ''' Two slots: 0 is Result and 1 is service_case_id. The id sits at the same index as in
    ''' HasCameraServiceCaseCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OpenServiceCaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Array and outcome are stored as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 through the VB Boolean conversion.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as Integer.
        ''' </summary>
        Public ReadOnly Property service_case_id() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty slot yields 0. An array of length 1 makes this read throw
                ' IndexOutOfRangeException, while Result still works.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetDistrubtorNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetDistrubtorNameCompletedEventArgs)
    
    ''' <summary>
    ''' Two slots: 0 is Result and 1 is d_name, a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDistrubtorNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reference to the return array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws for a failed or cancelled call before slot 0 is read.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as String.
        ''' </summary>
        Public ReadOnly Property d_name() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in the slot comes back as Nothing.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub CloseServiceCaseAllCompletedEventHandler(ByVal sender As Object, ByVal e As CloseServiceCaseAllCompletedEventArgs)
    
    ''' <summary>
    ''' Result-only layout, read from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CloseServiceCaseAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No validation of the array here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed Boolean passes through, and Nothing becomes False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLandatorSearchListCompletedEventHandler(ByVal sender As Object, ByVal e As GetLandatorSearchListCompletedEventArgs)
    
    ''' <summary>
    ''' Layout for GetLandatorSearchList: 0 is Result, 1 is landator_list, an array of clsLandatorSearch that
    ''' may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLandatorSearchListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private store for the two return slots that the properties read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. The outcome goes to the base class and the array is kept by
        ''' reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The error and cancellation check precedes the Boolean cast.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as clsLandatorSearch().
        ''' </summary>
        Public ReadOnly Property landator_list() As clsLandatorSearch()
            Get
                Me.RaiseExceptionIfNecessary
                ' A reference cast: the same array instance is returned on every read, so a
                ' handler that modifies its elements changes what later reads see.
                Return CType(Me.results(1),clsLandatorSearch())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLandatorSearchList2CompletedEventHandler(ByVal sender As Object, ByVal e As GetLandatorSearchList2CompletedEventArgs)
    
    ''' <summary>
    ''' Same layout and element type as GetLandatorSearchList. It is a separate type so the two
    ''' operations keep separate handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLandatorSearchList2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private store for Result and landator_list.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are stored without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0; an empty slot reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as clsLandatorSearch().
        ''' </summary>
        Public ReadOnly Property landator_list() As clsLandatorSearch()
            Get
                Me.RaiseExceptionIfNecessary
                ' An array of any other element type in slot 1 throws InvalidCastException here.
                Return CType(Me.results(1),clsLandatorSearch())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SaveImageInDbCompletedEventHandler(ByVal sender As Object, ByVal e As SaveImageInDbCompletedEventArgs)
    
    ''' <summary>
    ''' Result-only layout, read from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveImageInDbCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the outcome and the array unchecked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 through the VB Boolean conversion.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub DeleteImageInDbCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteImageInDbCompletedEventArgs)
    
    ''' <summary>
    ''' Result-only layout. The shape matches the other image operations that report only Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteImageInDbCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can build these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws first for an error or cancellation, then casts slot 0.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLandatorDataListCompletedEventHandler(ByVal sender As Object, ByVal e As GetLandatorDataListCompletedEventArgs)
    
    ''' <summary>
    ''' Layout for GetLandatorDataList: 0 is Result, 1 is data_list, an array of clsDataItemId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLandatorDataListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private store for Result and data_list.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The reference to the return array is stored, not a copy.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0; Nothing reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as clsDataItemId().
        ''' </summary>
        Public ReadOnly Property data_list() As clsDataItemId()
            Get
                Me.RaiseExceptionIfNecessary
                ' A reference cast: Nothing stays Nothing, and a wrong element type throws
                ' InvalidCastException.
                Return CType(Me.results(1),clsDataItemId())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLandatorDataListAllCaseCompletedEventHandler(ByVal sender As Object, ByVal e As GetLandatorDataListAllCaseCompletedEventArgs)
    
    ''' <summary>
    ''' Same element type as GetLandatorDataList, but the property is named data_list_id, not
    ''' data_list. Code written against one type will not compile against the other by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLandatorDataListAllCaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private store for Result and data_list_id.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are stored as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The error and cancellation check comes before the cast.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as clsDataItemId().
        ''' </summary>
        Public ReadOnly Property data_list_id() As clsDataItemId()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the same array instance on every read.
                Return CType(Me.results(1),clsDataItemId())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLandatorDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetLandatorDataCompletedEventArgs)
    
    ''' <summary>
    ''' Layout for GetLandatorData: 0 is Result, 1 is fileName, 2 is data64. Both are strings, so
    ''' swapping slots 1 and 2 would not be caught by the compiler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLandatorDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Needs three slots for every property to be readable.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does not check the array length; fileName and data64 fail separately
        ''' when their slot is missing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as Boolean.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as String; an empty slot gives Nothing.
        ''' </summary>
        Public ReadOnly Property fileName() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: for results = {True, "f", "d"}, fileName is "f".
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 2 as String.
        ''' </summary>
        Public ReadOnly Property data64() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The String is returned exactly as stored; no conversion of its content happens
                ' in this class. An array of length 2 throws IndexOutOfRangeException here.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLandatorDataIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetLandatorDataIdCompletedEventArgs)
    
    ''' <summary>
    ''' Same layout as GetLandatorData: 0 is Result, 1 is fileName, 2 is data64. Only the operation
    ''' behind it differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLandatorDataIdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private store for the three slots.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor with no shape check.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Error and cancellation are checked before slot 0 is read.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as String.
        ''' </summary>
        Public ReadOnly Property fileName() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty slot gives Nothing rather than an empty string.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 2 as String.
        ''' </summary>
        Public ReadOnly Property data64() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 2 is read only when data64 is accessed, so a handler that needs only
                ' fileName works with an array of length 2.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLanguageListCompletedEventHandler(ByVal sender As Object, ByVal e As GetLanguageListCompletedEventArgs)
    
    ''' <summary>
    ''' Two slots: 0 is Result and 1 is lngList, a String array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLanguageListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reference to the return array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 through the VB Boolean conversion.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as String().
        ''' </summary>
        Public ReadOnly Property lngList() As String()
            Get
                Me.RaiseExceptionIfNecessary
                ' A reference cast: the same array comes back each time, and Nothing stays
                ' Nothing.
                Return CType(Me.results(1),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetInventurPartGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As GetInventurPartGroupListCompletedEventArgs)
    
    ''' <summary>
    ''' Two slots: 0 is Result and 1 is PartGroupList, a String array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetInventurPartGroupListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are stored unchecked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws for a failed or cancelled call before the cast.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as String().
        ''' </summary>
        Public ReadOnly Property PartGroupList() As String()
            Get
                Me.RaiseExceptionIfNecessary
                ' An Object array in slot 1 whose elements happen to be strings still throws
                ' InvalidCastException, because the cast checks the array's own type.
                Return CType(Me.results(1),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetInventurPartDataListCompletedEventHandler(ByVal sender As Object, ByVal e As GetInventurPartDataListCompletedEventArgs)
    
    ''' <summary>
    ''' Two slots: 0 is Result and 1 is PartDataList of clsInvPart. The same property name in the
    ''' two details classes below has element type clsInvPartData, so handler code cannot be moved
    ''' between them unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetInventurPartDataListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly creates these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as Boolean.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as clsInvPart().
        ''' </summary>
        Public ReadOnly Property PartDataList() As clsInvPart()
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: for results = {True, arr} with arr of length 0, Result is True and
                ' PartDataList is an empty array, not Nothing.
                Return CType(Me.results(1),clsInvPart())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetInventurPartDataDetailsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetInventurPartDataDetailsListCompletedEventArgs)
    
    ''' <summary>
    ''' Two slots: 0 is Result and 1 is PartDataList of clsInvPartData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetInventurPartDataDetailsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The return array is kept by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The error and cancellation check precedes the Boolean cast.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as clsInvPartData().
        ''' </summary>
        Public ReadOnly Property PartDataList() As clsInvPartData()
            Get
                Me.RaiseExceptionIfNecessary
                ' Any other element type in slot 1 throws InvalidCastException on read.
                Return CType(Me.results(1),clsInvPartData())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetInventurPartDataDetailsList2CompletedEventHandler(ByVal sender As Object, ByVal e As GetInventurPartDataDetailsList2CompletedEventArgs)
    
    ''' <summary>
    ''' Same layout and element type as GetInventurPartDataDetailsListCompletedEventArgs, but a
    ''' separate type, so each operation keeps its own handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetInventurPartDataDetailsList2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are stored without validation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0; an empty slot reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as clsInvPartData().
        ''' </summary>
        Public ReadOnly Property PartDataList() As clsInvPartData()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array instance itself.
                Return CType(Me.results(1),clsInvPartData())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub UpdatePartBestandCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePartBestandCompletedEventArgs)
    
    ''' <summary>
    ''' Result-only layout, read from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePartBestandCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. The outcome goes to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 through the VB Boolean conversion.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub InsertPartBestandDataCompletedEventHandler(ByVal sender As Object, ByVal e As InsertPartBestandDataCompletedEventArgs)
    
    ''' <summary>
    ''' Result-only layout. Extra array elements are ignored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertPartBestandDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference and the outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws for an error or cancellation, then reads slot 0.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub DeletePartBestandDataCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePartBestandDataCompletedEventArgs)
    
    ''' <summary>
    ''' Result-only layout, read from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeletePartBestandDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does no checking of the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 becomes False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetOrderCamListFromCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrderCamListFromCustomerCompletedEventArgs)
    
    ''' <summary>
    ''' Two slots: 0 is Result and 1 is CamList, an array of clsCamForList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOrderCamListFromCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can build these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as Boolean after the outcome check.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as clsCamForList().
        ''' </summary>
        Public ReadOnly Property CamList() As clsCamForList()
            Get
                Me.RaiseExceptionIfNecessary
                ' A reference cast, so the handler receives the same array instance held in slot
                ' 1.
                Return CType(Me.results(1),clsCamForList())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SetOrderCamListToCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As SetOrderCamListToCustomerCompletedEventArgs)
    
    ''' <summary>
    ''' Two slots: 0 is Result and 1 is CamList. Here CamList is an Integer array, unlike the
    ''' clsCamForList array of the same name in GetOrderCamListFromCustomerCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetOrderCamListToCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are stored as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The error and cancellation check runs first, then slot 0 is cast.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 as Integer().
        ''' </summary>
        Public ReadOnly Property CamList() As Integer()
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed Integer() passes through, while a Long() or Object() in the slot throws
                ' InvalidCastException. Example: results = {True, {1, 2}} gives CamList of Length
                ' 2.
                Return CType(Me.results(1),Integer())
            End Get
        End Property
    End Class
    
End Namespace
