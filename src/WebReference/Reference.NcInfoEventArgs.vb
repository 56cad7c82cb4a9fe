' Gives completion handlers of asynchronous web service calls typed access to each call's outputs,
' with one System.ComponentModel.AsyncCompletedEventArgs subclass per operation. Each class
' receives an untyped Object array together with the error, the cancelled flag and the user state,
' and keeps that array as it is. Every property first calls RaiseExceptionIfNecessary, so reading
' any value after a failed or cancelled call throws instead of returning data. Only after that
' check does the property cast one fixed slot of the array. Throughout, slot 0 holds the UShort
' Result, the operation's extra outputs follow in order, and ErrClass and ErrNum are the two
' highest slots read.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    ''' <summary>
    ''' Reads four slots: 0 is Result, 1 is GetInfo as GETINFO2DATA, 2 is ErrClass and 3 is ErrNum.
    ''' DebuggerStepThroughAttribute makes the debugger step over these getters rather than into
    ''' them, and DesignerCategoryAttribute("code") keeps the designer from opening the class in a
    ''' visual designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetNcInfo2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reference passed to the constructor, with no copy and no check. A Nothing
        ''' array shows up only when a property indexes it, as a NullReferenceException. An array
        ''' that is too short shows up the same way, as an IndexOutOfRangeException. Both happen
        ''' only after the error and cancellation check has passed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in the same assembly can create instances. Outside code
        ''' only reads them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancelled flag and the user state.
            ' RaiseExceptionIfNecessary later uses the first two to decide whether any property
            ' may return data.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled. The getter reaches the array
                ' only when neither applies, so handlers should test Error and Cancelled before
                ' reading any property.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 with Visual Basic's runtime rules. A Nothing element becomes 0
                ' rather than throwing. A boxed value that cannot be converted throws
                ' InvalidCastException.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property GetInfo() As GETINFO2DATA
            Get
                Me.RaiseExceptionIfNecessary
                ' A wrong object type in slot 1 throws InvalidCastException. Otherwise the stored
                ' value comes back exactly as the array builder supplied it.
                Return CType(Me.results(1),GETINFO2DATA)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass sits at slot 2 here because only one output, GetInfo, comes before it.
                ' Classes with more outputs push it further right; for example, it is slot 6 in
                ' GetAxesInfo3CompletedEventArgs.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 3 is the highest slot read, so the array needs at least four elements for
                ' every getter in this class to succeed.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetToolNamesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads five slots: 0 is Result, 1 is Tool, 2 is ProgTool, 3 is ErrClass and 4 is ErrNum.
        ''' The two strings come before the error pair, pushing it one position further than in
        ''' GetNcInfo2CompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array order is fixed by whoever builds it. The getters below assume exactly the
        ''' layout listed on the field.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                ' Every getter repeats this check, so reading a different property first does not
                ' get past the guard.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Tool() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A String cast passes Nothing through unchanged, so an absent Tool comes back as
                ' Nothing.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ProgTool() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' ProgTool is read from slot 2, right after Tool. Both are strings, so if the two
                ' outputs were swapped in the array, no cast would fail and the properties would
                ' silently return each other's values.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 4 is the last slot. With a four-element array, Result, Tool, ProgTool and
                ' ErrClass still work, and only this getter throws IndexOutOfRangeException.
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProcessStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads four slots: 0 is Result, 1 is ProcStat as PROCDATA, 2 is ErrClass and 3 is ErrNum.
        ''' This is the same shape as GetNcInfo2CompletedEventArgs, with a different type in slot 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ProcStat() As PROCDATA
            Get
                Me.RaiseExceptionIfNecessary
                ' A slot 1 holding some other type throws InvalidCastException. The cast never
                ' builds a PROCDATA from unrelated data.
                Return CType(Me.results(1),PROCDATA)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading ErrClass still goes through the exception check. When Error is set, the
                ' numeric error pair cannot be read at all, and Error alone describes the failure.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBlkNumCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads four slots: 0 is Result, 1 is GetBlkNum1 as GETBLKNUMDATA, 2 is ErrClass and 3 is
        ''' ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property GetBlkNum1() As GETBLKNUMDATA
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1. The trailing digit in the property name is not an index.
                Return CType(Me.results(1),GETBLKNUMDATA)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReadErrMsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads four slots: 0 is Result, 1 is SysErrMsg as ERRMSG, 2 is ErrClass and 3 is ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SysErrMsg() As ERRMSG
            Get
                Me.RaiseExceptionIfNecessary
                ' The message object in slot 1 is separate from the numeric error pair that
                ' follows it. Both are gated by the same exception check, so neither can be read
                ' when the call itself failed.
                Return CType(Me.results(1),ERRMSG)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReadPartProgramMsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads four slots: 0 is Result, 1 is PartProgramMsg as String, 2 is ErrClass and 3 is
        ''' ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property PartProgramMsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' As with the other String slots, a Nothing element is returned as Nothing, with
                ' no substitute value.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetGCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads four slots: 0 is Result, 1 is GCode as a UShort array, 2 is ErrClass and 3 is
        ''' ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property GCode() As UShort()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the array object held in slot 1, not a copy. Changing its elements
                ' therefore changes what every later read of GCode returns on this instance.
                Return CType(Me.results(1),UShort())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads four slots: 0 is Result, 1 is MCode as a UShort array, 2 is ErrClass and 3 is
        ''' ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property MCode() As UShort()
            Get
                Me.RaiseExceptionIfNecessary
                ' Hands the caller the stored UShort array itself. Its length is whatever the
                ' array builder supplied, and nothing here checks it, so callers should use its
                ' Length rather than assume a size.
                Return CType(Me.results(1),UShort())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SkipPProgBlockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads only three slots: 0 is Result, 1 is ErrClass and 2 is ErrNum. There are no extra
        ''' outputs between them, so the error pair starts at index 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is index 1 here, not 2 as in the four-slot classes. A getter copied
                ' from another class without changing the index would read the wrong slot, and
                ' would likely throw or return ErrNum's value.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same three-slot layout as SkipPProgBlockCompletedEventArgs: 0 is Result, 1 is ErrClass
        ''' and 2 is ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 reads as 0 through the Visual Basic conversion. Callers
                ' cannot tell that apart from a genuine zero Result.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EseExCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Also reads slots 0 to 2. The constructor accepts any array, so with a two-element array
        ''' Result and ErrClass still succeed and only ErrNum throws.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads three slots: 0 is Result, 1 is ErrClass and 2 is ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' The UInteger conversion follows Visual Basic's runtime rules. A boxed value
                ' outside 0 to 4294967295, such as a negative Integer, throws OverflowException
                ' instead of wrapping around.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AxesRefCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads three slots: 0 is Result, 1 is ErrClass and 2 is ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' The same runtime conversion applies to UShort. A boxed value such as 70000 or -1
                ' throws OverflowException rather than being truncated.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DncInitCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads three slots: 0 is Result, 1 is ErrClass and 2 is ErrNum. This class and the next
        ''' three whose names start with Dnc share this exact layout and differ only in type name.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is read from slot 0, as in every class here. A handler can check it the
                ' same way whichever of the four Dnc calls completed.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DncDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Uses the same three slots as DncInitCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is slot 1 because this call returns no extra outputs.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DncEofCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Uses slots 0 to 2, in the same order as the other Dnc classes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is slot 2, the last slot read, so a three-element array is enough for
                ' this class.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DncStopCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Uses the same three-slot layout, read in the same order.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' As everywhere here, a cancelled call makes this getter throw
                ' InvalidOperationException before slot 0 is read.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAxesInfo3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads eight slots: 0 is Result, 1 is AxesNum, 2 is AxOwnerList, 3 is AxNameList as
        ''' bytes, 4 is AxType, 5 is AxInterface, 6 is ErrClass and 7 is ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property AxesNum() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' AxesNum is a separate count. Nothing here ties it to the lengths of the arrays
                ' in slots 2 to 5, so callers that index those arrays by it should check each
                ' array's length first.
                Return CType(Me.results(1),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property AxOwnerList() As UShort()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UShort())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property AxNameList() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored byte array as it is. This class does no decoding or splitting
                ' of its contents.
                Return CType(Me.results(3),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property AxType() As UShort()
            Get
                Me.RaiseExceptionIfNecessary
                ' The array getters each return the stored reference. This class neither copies
                ' these arrays nor compares their lengths with one another.
                Return CType(Me.results(4),UShort())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property AxInterface() As UShort()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(5),UShort())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is pushed to slot 6 by the five outputs before it. The array therefore
                ' needs at least seven elements before this getter works.
                Return CType(Me.results(6),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(7),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCodeNumberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads five slots: 0 is Result, 1 is CodeNumber, 2 is SwVersion, 3 is ErrClass and 4 is
        ''' ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CodeNumber() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SwVersion() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' SwVersion is slot 2 here but slot 3 in GetOptionsCompletedEventArgs, so the two
                ' classes cannot share an index for it.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOptionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads six slots: 0 is Result, 1 is Option as bytes, 2 is SecurLevel as bytes, 3 is
        ''' SwVersion, 4 is ErrClass and 5 is ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property [Option]() As Byte()
            Get
                ' The name is bracketed because Option is a Visual Basic keyword. The brackets
                ' only escape the name, and the property is still called Option.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SecurLevel() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored byte array for slot 2. It is separate from the Option array
                ' in slot 1, and nothing here relates their lengths.
                Return CType(Me.results(2),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SwVersion() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(5),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDateTimeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads nine slots, the most of any class here: 0 is Result, 1 is Year, 2 is Month, 3 is
        ''' Day, 4 is Hour, 5 is Minute, 6 is Second, 7 is ErrClass and 8 is ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Year() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Each date part is a separate UShort read from its own slot. Nothing here
                ' validates the parts or combines them into a DateTime, so a caller building one
                ' must handle out-of-range parts itself.
                Return CType(Me.results(1),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Month() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Day() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Hour() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Minute() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(5),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Second() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Second is slot 6. Reading all six parts needs an array of at least seven
                ' elements, and reading the error pair needs nine.
                Return CType(Me.results(6),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(7),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 8 is the highest index used anywhere in this namespace.
                Return CType(Me.results(8),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetDateTimeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' No date parts come back, only three slots: 0 is Result, 1 is ErrClass and 2 is ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSerialNumberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads four slots: 0 is Result, 1 is SerialNumber as String, 2 is ErrClass and 3 is
        ''' ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SerialNumber() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 1 is returned as Nothing, so callers should test SerialNumber
                ' before using its value.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PutFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads three slots: 0 is Result, 1 is ErrClass and 2 is ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum at slot 2 is the last slot of this class. Like every property in this
                ' namespace, it throws first when the call failed or was cancelled.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
End Namespace
