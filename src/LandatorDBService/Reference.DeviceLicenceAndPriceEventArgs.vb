Option Strict Off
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
    Public Delegate Sub SetOrderCamListToNullCompletedEventHandler(ByVal sender As Object, ByVal e As SetOrderCamListToNullCompletedEventArgs)
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetOrderCamListToNullCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the outcome of one asynchronous SetOrderCamListToNull call as a positional array.
        ''' Slot 0 is read as the Boolean Result and slot 1 as the CamList array. Every property
        ''' indexes this array directly, so the slot order used here must match the order in which
        ''' the call's values are put into it. The debugger steps over these members, so breakpoints
        ''' belong inside them, not on calls to them.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create these arguments. Event handlers can
        ''' only read them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base stores the error, cancel flag and user state that RaiseExceptionIfNecessary
            ' checks later, so they must be passed through unchanged.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept as passed, not copied. Later changes to that array by
            ' whoever owns it show through every property.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' This check runs before the slot is read. A failed call rethrows its error
                ' wrapped in a TargetInvocationException, and a cancelled call throws
                ' InvalidOperationException, instead of returning whatever the array holds. Moving
                ' the read above this line would let a handler see values from a call that did not
                ' complete.
                Me.RaiseExceptionIfNecessary
                ' Under CType an empty slot (Nothing) reads as False rather than throwing, so
                ' False alone cannot tell a negative answer from a missing value. A slot holding a
                ' value that cannot convert to Boolean throws InvalidCastException here.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CamList() As Integer()
            Get
                ' Each property repeats the guard on its own, so no property of this class can be
                ' read after an error or cancellation, whichever one is read first.
                Me.RaiseExceptionIfNecessary
                ' This is a reference cast, so Nothing stays Nothing and a caller must check for
                ' it before taking Length or looping. The returned array is the stored instance,
                ' not a copy, so a handler that changes its elements changes what later reads of
                ' CamList return. An array of fewer than two elements makes this line throw
                ' IndexOutOfRangeException.
                Return CType(Me.results(1),Integer())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SetOrderCamListOrderFinishedDateCompletedEventHandler(ByVal sender As Object, ByVal e As SetOrderCamListOrderFinishedDateCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetOrderCamListOrderFinishedDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same two-slot layout as SetOrderCamListToNullCompletedEventArgs: Boolean Result in slot
        ''' 0 and the Integer array CamList in slot 1. The two are distinct types with no shared
        ''' base beyond AsyncCompletedEventArgs, so a handler written for one will not accept the
        ''' other.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The argument order matches SetOrderCamListToNullCompletedEventArgs, so the same results
        ''' array, with Result at 0 and CamList at 1, could build either; slots past index 1 are
        ''' never read and are ignored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            ' Passing Nothing and False here makes RaiseExceptionIfNecessary do nothing, so every
            ' property then reads the array directly; a non-Nothing exception blocks all reads
            ' instead.
            MyBase.New(exception, cancelled, userState)
            ' No check happens here: a Nothing array is accepted, and the failure surfaces only
            ' when a property indexes it, as NullReferenceException after the error check has
            ' passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A handler that wants to tell a failed call from a False answer has to test
                ' e.Error or e.Cancelled before reading Result, or catch what this line throws.
                Me.RaiseExceptionIfNecessary
                ' CType from Object runs a runtime conversion rather than a plain unboxing, so a
                ' String "True" or a nonzero number in slot 0 also reads as True, and text such as
                ' "yes" throws InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CamList() As Integer()
            Get
                ' The guard is repeated here, not left to Result, because a handler may read
                ' CamList alone without ever touching Result.
                Me.RaiseExceptionIfNecessary
                ' CamList may be Nothing, and the array is the stored one, not a copy.
                Return CType(Me.results(1),Integer())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetBookListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBookListCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetBookListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the Boolean Result and slot 1 the clsBookItem array. The array needs at least
        ''' two elements, or reading book_list throws IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' As in every class of this file, nothing is validated at construction; the length, type
        ''' and Nothing checks all happen lazily in the getters, on each read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            ' userState comes back unchanged as e.UserState, which is how a handler can tell
            ' several outstanding GetBookList calls apart.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' On a cancelled call neither Result nor book_list can be read, so a caller cannot
                ' fall back on a partial list.
                Me.RaiseExceptionIfNecessary
                ' A boxed False and an empty slot both come out as False here, so only True proves
                ' slot 0 held a positive answer.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property book_list() As clsBookItem()
            Get
                ' A zero-length clsBookItem array passes through as it is, distinct from Nothing:
                ' Length is 0 and a For Each loop simply runs no times.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing through this cast, so an absent list must be checked
                ' before looping over it.
                Return CType(Me.results(1),clsBookItem())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetNewTipIDsCompletedEventHandler(ByVal sender As Object, ByVal e As GetNewTipIDsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetNewTipIDsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only one slot is read here, so a one-element array is enough. Result is slot 0 read as a
        ''' String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' results needs at least one element; a zero-length array makes Result throw
        ''' IndexOutOfRangeException once the error check has passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            ' The exception is only stored by the base; this class never compares it with what
            ' results holds, so a failed call may still carry a filled array that no property will
            ' hand out.
            MyBase.New(exception, cancelled, userState)
            ' results is the only state this class adds to the base; every property is a guarded
            ' read from it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Because failure raises here instead of returning, a Nothing from Result means
                ' the call completed with slot 0 empty, not that it failed.
                Me.RaiseExceptionIfNecessary
                ' An empty slot gives Nothing, not an empty string, so callers comparing text must
                ' allow for both.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetNewTipIDsV2CompletedEventHandler(ByVal sender As Object, ByVal e As GetNewTipIDsV2CompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetNewTipIDsV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single String slot as GetNewTipIDsCompletedEventArgs, kept as a separate type with
        ''' the same layout.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same arguments as the GetNewTipIDs constructor; the two classes are not interchangeable,
        ''' since each completed event handler delegate names exactly one of them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The guard runs on each read, so reading Result twice from a failed call throws
                ' twice rather than remembering the first outcome.
                Me.RaiseExceptionIfNecessary
                ' CType to String converts rather than casts, so a boxed Integer 42 in slot 0
                ' would read as the text "42" instead of throwing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetTipTextCompletedEventHandler(ByVal sender As Object, ByVal e As GetTipTextCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetTipTextCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only slot 0 is read, as a String. An empty slot yields Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only slot 0 is read; a longer array is accepted and its extra elements are ignored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            ' cancelled True makes the Result getter throw InvalidOperationException whatever the
            ' array holds.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept by reference; if its owner later writes a new value into slot 0,
            ' Result returns that new value.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled GetTipText call makes this throw InvalidOperationException, so a
                ' handler cannot read a partial tip text.
                Me.RaiseExceptionIfNecessary
                ' A boxed Boolean True in slot 0 would come back as the text "True", since String
                ' conversion accepts more than strings.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetTipTextV2CompletedEventHandler(ByVal sender As Object, ByVal e As GetTipTextV2CompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetTipTextV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single String slot as GetTipTextCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the same four values as GetTipTextCompletedEventArgs; handlers for the two events
        ''' each need their own delegate type even though the data is laid out identically.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is stored, so the array that was passed in must not be reused for
            ' another call while a handler may still read this one.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty string in slot 0 comes back as an empty string and Nothing as Nothing;
                ' the getter does not merge the two.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetSNrSuggestionCompletedEventHandler(ByVal sender As Object, ByVal e As GetSNrSuggestionCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetSNrSuggestionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only slot 0 exists here, and it is exposed as Suggested_SNr rather than Result. There is
        ''' no separate success flag.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            ' userState is the only means these arguments offer to match a Suggested_SNr back to
            ' the request that asked for it.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Suggested_SNr() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty slot converts to 0, which cannot be told apart from a suggested serial
                ' number of 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetSNrSuggestionA3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSNrSuggestionA3CompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetSNrSuggestionA3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single Integer slot, exposed as Suggested_SNr, as
        ''' GetSNrSuggestionCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same arguments and single slot as GetSNrSuggestionCompletedEventArgs; nothing in the
        ''' class marks which suggestion variant produced the number.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Suggested_SNr() As Integer
            Get
                ' A failed call cannot be mistaken for a suggestion of 0 only because this line
                ' throws before the slot is read.
                Me.RaiseExceptionIfNecessary
                ' CType to Integer rounds a boxed Double half to even, so 1234.5 reads as 1234 and
                ' 1235.5 as 1236, and a value above 2147483647 throws OverflowException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SetLensVersion2CompletedEventHandler(ByVal sender As Object, ByVal e As SetLensVersion2CompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetLensVersion2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the Integer Result and slot 1 the Integer SNr. The lens version, prime light
        ''' and new device classes below share this layout.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' This constructor shape, with results first and userState last, is repeated unchanged by
        ''' every class in this file, so a results array built for one Result and SNr class fits the
        ''' others.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            ' The base keeps exception, cancelled and userState; this class reads none of them
            ' itself and only calls the base check.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Guarded the same way as SNr below, so neither value of the pair can be read
                ' alone after a failure.
                Me.RaiseExceptionIfNecessary
                ' Nothing converts to 0 here, so a missing Result and a Result of 0 read the same.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SNr() As Integer
            Get
                ' An empty slot 1 reads as SNr 0 while Result may still hold a real value, so each
                ' of the two needs its own check.
                Me.RaiseExceptionIfNecessary
                ' SNr is read on its own. This class does not tie it to any particular value of
                ' Result.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SetLensVersion1CompletedEventHandler(ByVal sender As Object, ByVal e As SetLensVersion1CompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetLensVersion1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same Integer Result and SNr layout as SetLensVersion2CompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Needs a results array of at least two elements; with only one, Result reads fine and SNr
        ''' throws IndexOutOfRangeException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Runs first in the getter, so for a failed SetLensVersion1 call no Integer is
                ' returned at all, not even 0.
                Me.RaiseExceptionIfNecessary
                ' A boxed String "7" in slot 0 converts to 7 rather than failing, and text that is
                ' not a number throws InvalidCastException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SNr() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed Long such as 3000000000 in slot 1 does not fit an Integer and throws
                ' OverflowException here rather than wrapping.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SetPrimeLight0CompletedEventHandler(ByVal sender As Object, ByVal e As SetPrimeLight0CompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetPrimeLight0CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same Integer Result and SNr layout as SetLensVersion2CompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same two Integer slots as the lens version classes; a handler written for
        ''' SetLensVersion2 will not accept these arguments, since the types share only
        ''' AsyncCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            ' Either exception or cancelled alone makes every getter throw; when both are set, the
            ' error wins and the getters throw TargetInvocationException rather than
            ' InvalidOperationException.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' The error check comes first, so a cancelled call cannot be mistaken for Result
                ' 0.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SNr() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SetPrimeLight1CompletedEventHandler(ByVal sender As Object, ByVal e As SetPrimeLight1CompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetPrimeLight1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same Integer Result and SNr layout as SetLensVersion2CompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same layout and arguments as SetPrimeLight0CompletedEventArgs; only the type name tells
        ''' the two events apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Each getter call repeats the check, so a handler reading Result and then SNr
                ' runs it twice but sees the same outcome both times, since the base's error and
                ' cancel state never change after construction.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SNr() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is read fresh on each access, so a change to the stored array between two
                ' reads of SNr is seen.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLensVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetLensVersionCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLensVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same Integer Result and SNr layout as SetLensVersion2CompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Although named for a read, this type carries the same Integer Result and SNr pair as the
        ''' setter classes above, with nothing more.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' An Integer Result has no built-in success meaning here; this class returns the
                ' number and leaves its reading to the handler.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SNr() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is read directly, so a results array whose slots were swapped would give
                ' Result and SNr each other's values without any error.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub CreateNewDeviceCompletedEventHandler(ByVal sender As Object, ByVal e As CreateNewDeviceCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CreateNewDeviceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same Integer Result and SNr layout as SetLensVersion2CompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' results(1) here is the SNr slot; whoever builds the array must place it second, after
        ''' the Integer Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Result of 0 and an empty slot 0 are indistinguishable here, as in the other
                ' Integer Result classes.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SNr() As Integer
            Get
                ' SNr gets its own guard, so reading it before Result still throws for a failed
                ' call.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 converts like slot 0: Nothing to 0, a numeric string to its number, other
                ' text throwing InvalidCastException.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub TestNewSNrCompletedEventHandler(ByVal sender As Object, ByVal e As TestNewSNrCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TestNewSNrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single Boolean in slot 0, exposed as testresult rather than Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A one-element results array suffices, since testresult is the only property and it reads
        ''' index 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property testresult() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing converts to False, so a missing value reads the same as a False answer.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub InsertNewDeviceCompletedEventHandler(ByVal sender As Object, ByVal e As InsertNewDeviceCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class InsertNewDeviceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single Boolean Result in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Unlike CreateNewDeviceCompletedEventArgs, no SNr comes back here; the only value is a
        ''' Boolean in slot 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed call throws here before slot 0 is read, so Result False always comes
                ' from a completed call.
                Me.RaiseExceptionIfNecessary
                ' A numeric slot value also converts: 0 reads as False and any other number, such
                ' as -1 or 2, as True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub Check4LngUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As Check4LngUpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Check4LngUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Boolean Result in slot 0, Integer lng_id in slot 1 and String errormsg in
        ''' slot 2. Each property runs its own error check, so reading all three checks three times,
        ''' always with the same outcome.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' results must hold at least three elements; with two, Result and lng_id read fine and
        ''' only errormsg throws IndexOutOfRangeException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Result True with an errormsg, or False without one, are both possible as far as
                ' this class goes; it keeps no rule between the three slots.
                Me.RaiseExceptionIfNecessary
                ' A boxed Boolean in slot 0 is unboxed directly; a String such as "false" would be
                ' parsed without regard to case and read as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property lng_id() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Read independently of Result. Nothing here ties lng_id to Result being True, and
                ' an empty slot gives 0.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property errormsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Gives Nothing when the slot is empty; it is not replaced with an empty string.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub Check4LngUpdateV2CompletedEventHandler(ByVal sender As Object, ByVal e As Check4LngUpdateV2CompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Check4LngUpdateV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same three-slot layout as Check4LngUpdateCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same three slots as Check4LngUpdateCompletedEventArgs; the V2 name changes only the
        ''' event and delegate this type belongs to.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' This Result is a Boolean, while the GetLngFile classes below use a String in
                ' slot 0; the guard is the same in both.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property lng_id() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed Short or Byte in slot 1 widens to Integer without loss, and a Decimal
                ' with a fraction rounds half to even, so 2.5 reads as 2.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property errormsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' errormsg is converted independently of Result, so a handler can read it even
                ' when Result is True.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLngFileCompletedEventHandler(ByVal sender As Object, ByVal e As GetLngFileCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLngFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots like Check4LngUpdateCompletedEventArgs, but slot 0 is a String here, not a
        ''' Boolean. Code moved between the two classes must not assume the same Result type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same length rule as the Check4LngUpdate classes: at least three elements, read at
        ''' indexes 0, 1 and 2.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Here Result is text, so an empty slot gives Nothing rather than False, and no
                ' success flag is read from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property lng_id() As Integer
            Get
                ' lng_id converts the same way as in the Check4LngUpdate classes: Nothing gives 0.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property errormsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Same String conversion as Result: a boxed non-String value in slot 2 is turned
                ' into its text rather than rejected.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLngFileV2CompletedEventHandler(ByVal sender As Object, ByVal e As GetLngFileV2CompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLngFileV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same String, Integer, String layout as GetLngFileCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returned exactly as stored when slot 0 is a String; only non-String values go
                ' through conversion.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property lng_id() As Integer
            Get
                ' A handler reading only lng_id still gets the failure here, instead of a 0 that
                ' could pass for a real identifier.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property errormsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing here; a handler printing errormsg should expect that for a
                ' call that reported no message.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub Check4UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As Check4UpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Check4UpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single String Result in slot 0. An empty slot yields Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A one-element results array is enough; only index 0 is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is the whole answer; there is no separate flag, so the handler has to
                ' judge success from the text, Nothing included.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetTimeLimitCompletedEventHandler(ByVal sender As Object, ByVal e As GetTimeLimitCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetTimeLimitCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Boolean Result in slot 0, String strDate in slot 1 and Boolean isDemo in
        ''' slot 2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Three elements at least; isDemo reads index 2, so a two-element array fails only on that
        ''' property.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Result and isDemo are both Boolean and both read False from an empty slot, so a
                ' results array with only slot 1 filled reads as Result False and isDemo False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property strDate() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The date arrives as raw text. This class does not parse it, so format handling
                ' rests with whoever reads strDate.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property isDemo() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing converts to False, so a missing flag reads as not demo.
                Return CType(Me.results(2),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetTimeLimit2CompletedEventHandler(ByVal sender As Object, ByVal e As GetTimeLimit2CompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetTimeLimit2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same slot order as GetTimeLimitCompletedEventArgs, but Result is an Integer here, not a
        ''' Boolean. A handler switched between the two must change how it tests Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same slot order as GetTimeLimitCompletedEventArgs; only the type of slot 0 differs,
        ''' Integer here against Boolean there.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing converts to 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property strDate() As String
            Get
                ' Reading strDate alone still runs the error check, so a failed call never yields
                ' a date text.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property isDemo() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' isDemo keeps the Boolean conversion here even though Result became an Integer,
                ' so a nonzero number in slot 2 reads as True.
                Return CType(Me.results(2),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub ValidateDistributorLoginCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateDistributorLoginCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ValidateDistributorLoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single Boolean Result in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The example program calls ValidateDistributorLogin synchronously and prints what it
        ''' returns; this type delivers the outcome of a completed call as the Boolean Result
        ''' instead.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed or cancelled validation throws from this line, so Result never reports
                ' a failure of the call itself as a refused login.
                Me.RaiseExceptionIfNecessary
                ' An empty slot 0 reads as False, the same as a refused login, so a handler cannot
                ' tell the two apart from Result alone.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub CreateLicenceCompletedEventHandler(ByVal sender As Object, ByVal e As CreateLicenceCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CreateLicenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single Boolean Result in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only slot 0 is read, so these arguments carry a Boolean and nothing else from the call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' The check makes a cancelled CreateLicence call throw InvalidOperationException
                ' rather than read as False.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub CreateLicencePdfplusCompletedEventHandler(ByVal sender As Object, ByVal e As CreateLicencePdfplusCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CreateLicencePdfplusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single Boolean Result in slot 0, the same layout as CreateLicenceCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Converted like CreateLicence's Result; a numeric 0 reads as False and any other
                ' number as True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub InsertHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As InsertHistoryCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class InsertHistoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single Boolean Result in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A String "False" or "0" in slot 0 would read as False and "True" or "1" as True,
                ' since the conversion parses text.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetDistributorListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDistributorListCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDistributorListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the Boolean Result and slot 1 the clsDistributor array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' results needs two elements; an array of one lets Result read but makes dist_list throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Result False does not stop dist_list from being read; the two getters are
                ' independent, so a list may be present or Nothing whatever Result says.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property dist_list() As clsDistributor()
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, and the array returned is the stored instance.
                Return CType(Me.results(1),clsDistributor())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetCustomerSalesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerSalesListCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetCustomerSalesListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the Boolean Result and slot 1 the clsSalesItem array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Elements of the stored clsSalesItem array are the same objects a handler receives,
            ' so changing one changes it for every later reader of sales_list.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property sales_list() As clsSalesItem()
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, so check before looping over sales_list.
                Return CType(Me.results(1),clsSalesItem())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub CompleteBuyCompletedEventHandler(ByVal sender As Object, ByVal e As CompleteBuyCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CompleteBuyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single Boolean Result in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A single Boolean and no message slot here, unlike BuyProductCompletedEventArgs further
        ''' down, which adds strErrorMsg in slot 1.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed purchase call throws here instead of reading as False.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetHistoryListCompletedEventHandler(ByVal sender As Object, ByVal e As GetHistoryListCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetHistoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the Boolean Result and slot 1 the clsHistory array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' In the example program the synchronous call is followed by a loop over the history array
        ''' passed as its last argument; here the matching array arrives in slot 1.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Result is guarded separately from hist_list, so reading either one first after a
                ' failure throws.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property hist_list() As clsHistory()
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, and the array returned is the stored instance.
                Return CType(Me.results(1),clsHistory())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetBundleActionListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBundleActionListCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetBundleActionListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the Boolean Result and slot 1 the Integer array action_list.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Two slots: Result at 0 and an Integer array at 1, laid out like the CamList classes at
        ''' the top of this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property action_list() As Integer()
            Get
                Me.RaiseExceptionIfNecessary
                ' A reference cast, not a copy, so changing elements of action_list changes later
                ' reads.
                Return CType(Me.results(1),Integer())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetExcatScanLicenceCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetExcatScanLicenceCountCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetExcatScanLicenceCountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the Boolean Result and slot 1 the Integer count.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Two slots, both value types: a Boolean Result at 0 and an Integer count at 1, neither of
        ''' which can come back as Nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Result False with a count above 0 is not ruled out by this class; it reads each
                ' slot on its own.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property count() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty slot converts to 0, so a missing count and a count of 0 read the same.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLandatorDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetLandatorDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLandatorDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the Boolean Result and slot 1 a single clsLandatorDetails object, not an array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The example program reads note and c_note from a clsLandatorDetails only after
        ''' GetLandatorDetails returns True; a handler of this event should check Result the same
        ''' way before touching landator_details.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Guarded like landator_details, so a handler cannot see False from a failed call;
                ' it sees the thrown exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property landator_details() As clsLandatorDetails
            Get
                Me.RaiseExceptionIfNecessary
                ' A reference cast: Nothing stays Nothing, and the object returned is the stored
                ' one, so changes to it show in later reads.
                Return CType(Me.results(1),clsLandatorDetails)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub UpdateLandatorDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateLandatorDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateLandatorDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only slot 0, a Boolean, is read, so a one-element array is enough; no updated details
        ''' are handed back through these arguments.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument constructor as the other classes; results is kept by reference and
        ''' exception and cancelled go to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Runs before the slot read, so a failed update throws TargetInvocationException
                ' from Result instead of reporting False.
                Me.RaiseExceptionIfNecessary
                ' An empty slot 0 reads as False, the same as an update that the call reported as
                ' not done.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetDistributorPricesCompletedEventHandler(ByVal sender As Object, ByVal e As GetDistributorPricesCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDistributorPricesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the Boolean Result and slot 1 a single clsLandatorPrices object, not an
        ''' array; at least two elements are needed for landator_prices to read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is read independently of landator_prices; a False here does not make the
                ' prices getter return Nothing.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property landator_prices() As clsLandatorPrices
            Get
                ' Checked again on its own, so reading only landator_prices after a failed call
                ' still throws instead of returning a stale object.
                Me.RaiseExceptionIfNecessary
                ' A reference cast: Nothing stays Nothing and an object of any other class in slot
                ' 1 throws InvalidCastException, unlike the value slots, which convert.
                Return CType(Me.results(1),clsLandatorPrices)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLabelTextsCompletedEventHandler(ByVal sender As Object, ByVal e As GetLabelTextsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLabelTextsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the Boolean Result and slot 1 a single clsLandatorLabel object named
        ''' label_txts.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed call throws here, so Result False always comes from a completed call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property label_txts() As clsLandatorLabel
            Get
                ' Guarded on its own, so reading label_txts first after a failure throws as well.
                Me.RaiseExceptionIfNecessary
                ' The stored object is returned itself, so a handler that edits label_txts changes
                ' what every later read sees.
                Return CType(Me.results(1),clsLandatorLabel)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLandatorReadyPriceCompletedEventHandler(ByVal sender As Object, ByVal e As GetLandatorReadyPriceCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLandatorReadyPriceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the Boolean Result and slot 1 the price as a String, so no number parsing
        ''' happens in this class.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ready_price() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, so a handler formatting ready_price must allow for a
                ' missing price as well as empty text.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetBundlePricesCompletedEventHandler(ByVal sender As Object, ByVal e As GetBundlePricesCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetBundlePricesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Boolean Result at 0, then retail at 1 and dealer at 2, both as text; the
        ''' array needs at least three elements for dealer to read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property retail() As String
            Get
                ' retail and dealer come from adjacent slots with no check on their order, so a
                ' results array with them swapped would show each price under the other's name.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property dealer() As String
            Get
                ' dealer has its own guard, so reading it alone after a failure still throws.
                Me.RaiseExceptionIfNecessary
                ' Converted like retail; neither price is parsed or compared with the other here.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLicenceCompletedEventHandler(ByVal sender As Object, ByVal e As GetLicenceCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLicenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Both slots are text: the licence in slot 0 as Result and strErrorMsg in slot 1, with no
        ''' Boolean to say which one applies.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The guard comes first, so a failed call yields an exception rather than a
                ' licence string of Nothing.
                Me.RaiseExceptionIfNecessary
                ' In the example program the synchronous GetLicence returns a String and is
                ' followed by printing the message variable passed last; here the licence and
                ' message arrive as Result and strErrorMsg.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property strErrorMsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' strErrorMsg is read even when Result holds a licence; this class does not decide
                ' which of the two a caller should use.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLicenceInternCompletedEventHandler(ByVal sender As Object, ByVal e As GetLicenceInternCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLicenceInternCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same two String slots as GetLicenceCompletedEventArgs, with the licence at 0 and
        ''' strErrorMsg at 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' In VB, Nothing = "" is True, so comparing Result with an empty string treats
                ' both cases alike, while Result Is Nothing tells them apart.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property strErrorMsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLicenceDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetLicenceDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLicenceDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the Boolean Result and slot 1 a single clsLicence object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Result False does not make licence_details return Nothing; each getter reads its
                ' own slot.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property licence_details() As clsLicence
            Get
                Me.RaiseExceptionIfNecessary
                ' A reference cast, so Nothing comes back as Nothing and the clsLicence returned
                ' is the stored object itself.
                Return CType(Me.results(1),clsLicence)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SaveCustomerNoteCompletedEventHandler(ByVal sender As Object, ByVal e As SaveCustomerNoteCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveCustomerNoteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the Boolean Result and slot 1 the c_note text; the example program saves
        ''' customer notes synchronously and later reads c_note back from clsLandatorDetails.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty slot 0 reads as False, so a missing answer looks like a note that was
                ' not saved.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property c_note() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' c_note comes back from slot 1 as given; nothing here checks it against the note
                ' that was sent.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SaveNoteCompletedEventHandler(ByVal sender As Object, ByVal e As SaveNoteCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveNoteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This is the type the example program's SaveNoteCompleted handler receives; that handler
        ''' reads Result, note and UserState, so results needs at least two elements for it to
        ''' print.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' The example handler reads Result first, so for a failed SaveNoteAsync call this
                ' line throws inside the handler and done.Set is not reached from that handler.
                Me.RaiseExceptionIfNecessary
                ' The example handler prints this value, so a numeric slot 0 would print as True
                ' or False after conversion, never as the number.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property note() As String
            Get
                ' Guarded separately, so a handler that reads only note still sees a failure as an
                ' exception.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 comes back as the note text; the example prints it in quotes, where
                ' Nothing shows as an empty pair.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SaveHistNoteCompletedEventHandler(ByVal sender As Object, ByVal e As SaveHistNoteCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveHistNoteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same Boolean and note layout as SaveNoteCompletedEventArgs, at indexes 0 and 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property note() As String
            Get
                ' note is guarded on its own; a handler can read it without Result and still gets
                ' the failure.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub CloseServiceCaseCompletedEventHandler(ByVal sender As Object, ByVal e As CloseServiceCaseCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CloseServiceCaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only a Boolean in slot 0, so a one-element results array is enough.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' False covers both a case the call reported as not closed and an empty slot.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub ChangeCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeCustomerCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ChangeCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single Boolean slot, like CloseServiceCaseCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws before reading when the call failed, so Result only ever reflects a
                ' completed call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub BuyProductCompletedEventHandler(ByVal sender As Object, ByVal e As BuyProductCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BuyProductCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the Boolean Result and slot 1 the message text strErrorMsg, so at least two
        ''' elements are needed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, _
                ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed BuyProduct call throws from here, before either Result or strErrorMsg
                ' can be read.
                Me.RaiseExceptionIfNecessary
                ' Result is converted on its own; a True here says nothing about whether
                ' strErrorMsg is empty.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property strErrorMsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The message is read independently of Result, so a handler should read it for
                ' both outcomes and allow for Nothing.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
End Namespace
