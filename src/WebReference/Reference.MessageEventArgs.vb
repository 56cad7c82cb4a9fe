' Wraps the outcome of asynchronous service calls in event-argument objects, one class per
' operation, each keeping the raw Object array of returned values beside the error, cancellation
' flag and caller state held by the AsyncCompletedEventArgs base. A Friend constructor fills each
' object once, from code in the same assembly, when a call finishes. Consumers then read typed,
' read-only properties that index fixed slots of that array. Every getter first calls
' RaiseExceptionIfNecessary, so reading any value after a failed or cancelled call throws instead
' of returning data. In every class, slot 0 is Result and the last two slots are ErrClass and
' ErrNum, with operation-specific outputs between them, so the array must be filled in exactly
' that order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    ''' <summary>
    ''' Completion arguments for the rename operation, with three slots: a UShort status at index 0
    ''' and the two UInteger error fields at 1 and 2. DebuggerStepThrough makes the debugger step
    ''' over these members, and DesignerCategory("code") makes the designer open the class as plain
    ''' code rather than as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogFSRenameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array exactly as passed in. The assignment keeps the reference, so changes
        ''' made through another reference to the same array show up in later property reads. Its
        ''' length is never checked here, so it must cover the highest index any getter reads.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards the error, cancellation flag and user state to the base class, which exposes
        ''' them as Error, Cancelled and UserState. Because the constructor is Friend, only code in
        ''' the same assembly can build these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled, so the slots below are read
                ' only after a successful completion.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off this is a runtime conversion from Object. A boxed Integer
                ' 5 becomes 5US, Nothing becomes 0, a boxed Double 2.5 rounds to even and gives 2,
                ' and a value outside 0 to 65535, such as 70000, raises an OverflowException.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1 rather than 2, because this operation returns no payload between the
                ' status and the error fields.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads the third element, so a results array of length 2 makes this getter fail
                ' with an IndexOutOfRangeException even when the call succeeded.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Uses the same three-slot layout as the rename arguments. The two classes differ only in
    ''' name, which lets each operation's completed event carry its own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogFSCopyFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results array may be Nothing at this point and nothing fails yet. The first getter
        ''' whose exception check passes then raises a NullReferenceException when it indexes the
        ''' array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' The check runs on every property read, not once at construction, so each access
                ' to a failed result throws again.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass and ErrNum are returned separately. Any combined interpretation of the
                ' two is left to the caller.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Four slots: the status, a UInteger array at index 1, and then ErrClass and ErrNum at 2 and
    ''' 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogFSGetInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Buffer() As UInteger()
            Get
                Me.RaiseExceptionIfNecessary
                ' An array cast converts no elements. The slot must already hold a UInteger() or
                ' Nothing, which comes back as Nothing, while an Object() or Double() raises an
                ' InvalidCastException. The caller receives the stored instance itself, so writing
                ' into it changes what later reads return.
                Return CType(Me.results(1),UInteger())
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Shifted to index 2 because the buffer takes index 1. Inserting another output
                ' before this slot would mean moving this index and the ErrNum index together.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Four slots: the status, a UShort file identifier at index 1, and the error pair at 2 and 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogFSOpenFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The constructor stores the array without inspecting its length or element types.
            ' Every mismatch only surfaces later, as an exception from the getter that reads the
            ' bad slot.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property FileID() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Converts the same way as Result, so a slot holding Nothing and a slot holding 0
                ' both read as 0 and cannot be told apart here.
                Return CType(Me.results(1),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum sits at the last index, 3, matching the four-slot layout.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Same layout as the open-file arguments, with FileID again at index 1, so code that reads one
    ''' can read the other with the same indices.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogFSCloseFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property FileID() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed Long such as 65536 raises an OverflowException here rather than wrapping
                ' to 0.
                Return CType(Me.results(1),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Failure or cancellation is reported through the base-class check before this
                ' index is touched, not through these error slots.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Four slots: the status, a Double at index 1, and then the error pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSysTickCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' All values arrive in this one Object array. Keeping their slot order in step with
            ' the getters below is the only thing tying each value to its property.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property SysTick() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' Runtime conversion to Double widens a boxed Integer 1000 to 1000.0 and turns
                ' Nothing into 0.0.
                Return CType(Me.results(1),Double)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads index 3, after the Double at 1 and ErrClass at 2.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Four slots: the status, a Byte at index 1, and the error pair at 2 and 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProcessConfNumCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ProcessConfNum() As Byte
            Get
                Me.RaiseExceptionIfNecessary
                ' Byte limits the value to 0 through 255. A boxed Integer 300 raises an
                ' OverflowException here rather than wrapping to 44.
                Return CType(Me.results(1),Byte)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3, since the Byte output takes index 1 and ErrClass takes 2.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' The widest layout in the file, with six slots: the status, three UInteger arrays at indices
    ''' 1 to 3, ErrClass at 4 and ErrNum at 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckHistoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        ''' <summary>
        ''' Each array is returned as stored. None of the three is checked for length against the
        ''' others, so a caller that pairs elements by position must check the lengths itself.
        ''' </summary>
        Public ReadOnly Property ThisBootMsgCounter() As UInteger()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),UInteger())
            End Get
        End Property
        
        Public ReadOnly Property AllBootMsgCounter() As UInteger()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger())
            End Get
        End Property
        
        Public ReadOnly Property ThisBootID() As UInteger()
            Get
                Me.RaiseExceptionIfNecessary
                ' The third array, at index 3, is the last payload slot before the error pair.
                Return CType(Me.results(3),UInteger())
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 4, because three array slots come before it.
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 5 is the final slot, so the array needs at least six elements for this
                ' read to succeed.
                Return CType(Me.results(5),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Four slots, with a single MSGEMERGENCY value at index 1 between the status and the error
    ''' pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReadHistoryEmergMsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The stored array is shared rather than copied, in line with the other classes in
            ' this file.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Data() As MSGEMERGENCY
            Get
                Me.RaiseExceptionIfNecessary
                ' A cast to MSGEMERGENCY. A slot holding any other type raises an
                ' InvalidCastException.
                Return CType(Me.results(1),MSGEMERGENCY)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3, after the status, the Data slot and ErrClass.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Same four-slot shape as the emergency variant, but index 1 holds an MSGERROR value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReadHistoryErrorMsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Data() As MSGERROR
            Get
                Me.RaiseExceptionIfNecessary
                ' The Data type here matches the one in ReadCurrentErrorMsgCompletedEventArgs, so
                ' code that handles the error payload can serve both operations.
                Return CType(Me.results(1),MSGERROR)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3, read only after the success check.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Four slots, with an MSGLOGS value at index 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReadHistoryLogMsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Data() As MSGLOGS
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast returns what the slot holds. If that is a reference type, the caller
                ' and this object share the same instance.
                Return CType(Me.results(1),MSGLOGS)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads the last of the four slots.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Four slots, with an MSGANOMALY value at index 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReadHistoryAnomalyMsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Data() As MSGANOMALY
            Get
                Me.RaiseExceptionIfNecessary
                ' Uses the same Data type as ReadCurrentAnomalyMsgCompletedEventArgs, and the same
                ' index.
                Return CType(Me.results(1),MSGANOMALY)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3, following the pattern used by every four-slot class here.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Four slots with an MSGERROR at index 1, the same layout and Data type as the history
    ''' error-message arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReadCurrentErrorMsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Data() As MSGERROR
            Get
                Me.RaiseExceptionIfNecessary
                ' A wrong payload type raises an InvalidCastException here, but only after the
                ' success check has passed.
                Return CType(Me.results(1),MSGERROR)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Last slot of the four.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Four slots with an MSGEMERGENCY at index 1, mirroring the history emergency-message
    ''' arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReadCurrentEmergMsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Data() As MSGEMERGENCY
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1 holds the payload, so every error-field index sits one higher than in
                ' the three-slot classes.
                Return CType(Me.results(1),MSGEMERGENCY)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Four slots with an MSGANOMALY at index 1, mirroring the history anomaly-message arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReadCurrentAnomalyMsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Data() As MSGANOMALY
            Get
                Me.RaiseExceptionIfNecessary
                ' A cast to MSGANOMALY. A slot holding a different type raises an
                ' InvalidCastException.
                Return CType(Me.results(1),MSGANOMALY)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Six slots: the status, three UShort values Ind1 to Ind3 at indices 1 to 3, ErrClass at 4 and
    ''' ErrNum at 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPTechSizesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Ind1() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Each of the three UShort values converts on its own, so one out-of-range value
                ' throws only from its own getter and the others stay readable.
                Return CType(Me.results(1),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Ind2() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Ind3() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Ind3 is at index 3, the last UShort before the error pair.
                Return CType(Me.results(3),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 4, because three payload slots come first.
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 5, so the array must hold six elements.
                Return CType(Me.results(5),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Three slots, with no payload: the status and then the error pair at 1 and 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadPTechCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1 directly follows Result, because there is no output in between.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' A results array of exactly three elements satisfies every getter in this class.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Four slots, with a MARKERINFO value at index 1 exposed through a property whose name differs
    ''' from the type only in letter case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMarkerInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property MarkerInfo() As MARKERINFO
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored MARKERINFO value. A slot holding another type raises an
                ' InvalidCastException.
                Return CType(Me.results(1),MARKERINFO)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3, the final slot.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Four slots, with a Byte array at index 1 between the status and the error pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ManagePartProgramCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrString() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The bytes are returned raw. No text decoding happens here, so turning them into
                ' a string, and choosing its encoding, is up to the caller.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3, after ErrString and ErrClass.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Three slots with no payload: the status at 0 and the error pair at 1 and 2, the same shape
    ''' as the rename and copy arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogFSWriteRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1, since this operation returns nothing between the status and the error
                ' fields.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2 is the final slot of the three.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Five slots: the status, a UInteger size at index 1, a Byte array at 2, and the error pair at
    ''' 3 and 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogFSReadRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property DataSize() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' DataSize and the length of Record are never compared here. A caller that uses
                ' DataSize to read Record must check it against Record.Length first.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property Record() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array itself, or Nothing if the slot is empty. A Byte array
                ' cast converts no elements, so a slot holding another array type raises an
                ' InvalidCastException.
                Return CType(Me.results(2),Byte())
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3, because the size and record slots come before it.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 4, so the array needs five elements.
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Five slots: the status, a REMAPDEF array at index 1, an Integer count at 2, and the error
    ''' pair at 3 and 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReadRemapDefinitionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Array() As REMAPDEF()
            Get
                Me.RaiseExceptionIfNecessary
                ' Hands back the stored REMAPDEF array without copying it or checking its length.
                Return CType(Me.results(1),REMAPDEF())
            End Get
        End Property
        
        Public ReadOnly Property DefinitionsCnt() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' DefinitionsCnt is an independent slot and is not derived from or checked against
                ' the array's length. For example, a count of 3 with a two-element array comes
                ' through unchanged.
                Return CType(Me.results(2),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3, because the array and the count take indices 1 and 2.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Three slots with no payload, matching the layout of the other operations that return only a
    ''' status and error fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class WriteRemapDefinitionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1 directly follows the status.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2 is the last slot in this class.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class

    
    ''' <summary>
    ''' Four slots, with a Double value at index 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetServoParCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Value() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' Runtime conversion to Double. A boxed Single 0.5 widens to 0.5, and Nothing
                ' reads as 0.0, the same as a stored zero.
                Return CType(Me.results(1),Double)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3, read only once the call has completed without error or cancellation.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class

End Namespace
