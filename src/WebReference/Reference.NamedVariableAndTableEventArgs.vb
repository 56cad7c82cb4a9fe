' Carries the outcome of asynchronous web-service calls to their completion handlers, with one
' event-args type per operation, each built from an Object array of returned values plus the
' error, cancellation flag and caller state. The constructor passes those last three to
' AsyncCompletedEventArgs and keeps the array, and every typed property first calls
' RaiseExceptionIfNecessary, then reads a fixed slot and converts it with CType. Slot 0 is always
' a UShort Result. Most types read ErrClass from slot 1 and ErrNum from slot 2, while
' ReadWarningMsg and the Get...Record types put a string or record in slot 1 and shift ErrClass
' and ErrNum to slots 2 and 3. Properties are meant to be read once the call has completed, and
' any read after a failed or cancelled call throws instead of returning a value.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class WriteNamedVarByteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Values returned by the operation, in the order the properties index them; after
        ''' construction it is only read, never written.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these objects; neither the length nor
        ''' Nothing is checked here, so a short array fails only when a property reads a missing
        ''' slot (IndexOutOfRangeException), and a Nothing array fails with NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Gives error, cancellation and user state to the base class, which exposes them as
            ' Error, Cancelled and UserState and consults them in RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            ' Stores the caller's array reference itself, so later changes the caller makes to
            ' that array show through these properties.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, or
                ' InvalidOperationException when it was cancelled, so no slot is read in either
                ' case.
                Me.RaiseExceptionIfNecessary
                ' CType converts the boxed value through the VB runtime: a boxed UShort passes
                ' through, a Nothing slot becomes 0, and a number outside 0 to 65535 raises
                ' OverflowException. Example: results {1US, 3UI, 17UI} gives Result 1.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 holds ErrClass in this three-slot layout, so {1US, 3UI, 17UI} returns 3;
                ' a negative boxed number would raise OverflowException on conversion to UInteger.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Last of the three slots, so the same array returns 17; the check runs again on
                ' every read because nothing is cached.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class WriteNamedVarShortCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same three-slot layout as the byte variant: Result, then ErrClass, then ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array exactly as passed, without copying or validating it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                ' Running the check before the read means a failed call surfaces as
                ' TargetInvocationException with the original exception as InnerException.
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
                ' Reads slot 2; an array with only two entries makes this getter fail with
                ' IndexOutOfRangeException, even though Result and ErrClass still succeed.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class WriteNamedVarWordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three-slot layout again; these indices must match the order in which the completion code
        ''' packs the returned values.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class records Cancelled; when it is True, every property below throws
            ' InvalidOperationException.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' The value is converted rather than strictly cast, so a boxed Integer 7 in slot 0
                ' comes back as UShort 7, while 70000 would overflow.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass comes from slot 1 and is converted to UInteger; a Nothing slot yields
                ' 0.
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
    Partial Public Class WriteNamedVarLongCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot order is Result, ErrClass, ErrNum, the same as the other write variants even though
        ''' the value type written differs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState live in the base class; only the results array is
            ' held here.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is UShort here, as for every operation in this file, whatever the width
                ' of the value written.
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
                ' ErrNum comes from slot 2; like the other getters, it throws rather than
                ' returning a default when Error is set.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class WriteNamedVarDwordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots again: Result at 0, ErrClass at 1, ErrNum at 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is kept as is, so this object and the caller share one array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is converted to UShort; a boxed UInteger above 65535 would raise
                ' OverflowException here.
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
                ' With results {2US, 5UI, 9UI}, this getter returns 9 and ErrClass returns 5.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class WriteNamedVarDoubleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same Result, ErrClass, ErrNum slot order; the written value itself is not among the
        ''' stored results.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without a length check; at least three entries are needed for every property
            ' to be readable.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' The type of the written value does not change what is read here; Result is still
                ' slot 0 converted to UShort.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 holds ErrClass; the getter reaches it only when the call neither failed
                ' nor was cancelled.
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
    Partial Public Class WriteNamedVarStringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three-slot layout, identical to the numeric write variants.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy is made; the properties read the caller's array directly.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' The check runs before indexing, so a failed call with a Nothing array raises the
                ' wrapped error rather than NullReferenceException.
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
                ' ErrNum comes from slot 2, converted to UInteger; a Nothing slot yields 0.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadWarningMsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots: Result, WarningMsg, ErrClass, ErrNum. Because the message sits between
        ''' Result and the error values, the error indices are one higher than in the write types.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Not validated; the array needs at least four entries for ErrNum to be readable.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is still slot 0, unaffected by the extra string slot.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property WarningMsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to String returns Nothing for a Nothing slot rather than an empty string,
                ' and converts a non-string value through the VB runtime, so a boxed 5 becomes
                ' "5".
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is slot 2 here, not 1: {1US, "text", 3UI, 17UI} gives ErrClass 3.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at slot 3, so the same array gives 17; a three-entry array fails here
                ' with IndexOutOfRangeException.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ResetSingleTableIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Back to the three-slot layout: Result, ErrClass, ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A cancelled call is recorded in the base class, and each getter here then throws
            ' InvalidOperationException.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to UShort; a Nothing slot returns 0, which the caller cannot
                ' distinguish from a returned 0.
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
                ' Slot 2 holds ErrNum; with {4US, 1UI, 8UI} this returns 8.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LockTableIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots in the order Result, ErrClass, ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is stored directly, with no copy or length check.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' RaiseExceptionIfNecessary runs first, so a failed call never yields a Result
                ' value.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass comes from slot 1, converted to UInteger.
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
    Partial Public Class UnLockTableIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same three-slot layout as the lock type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is shared with the caller, not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to UShort; values beyond 65535 raise OverflowException.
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
                ' ErrNum comes from slot 2, readable only after a successful, uncancelled call.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetOriginTabRecordIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots: Result, the ORIGINTABLEII record, ErrClass, ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array must hold at least four entries for all four properties to be readable.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is slot 0, as in every type here.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property RecordBuff() As ORIGINTABLEII
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 must hold an ORIGINTABLEII; an object of an unrelated type raises
                ' InvalidCastException.
                Return CType(Me.results(1),ORIGINTABLEII)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' The record occupies slot 1, so ErrClass moves to slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is slot 3; with {1US, record, 3UI, 17UI} this returns 17.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetOriginTabRecordIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The set variant carries no record back, so only three slots: Result, ErrClass, ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without copying.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to UShort after the failure check.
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
                ' ErrNum is slot 2 here, unlike the get variant, where it is slot 3.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetToolTabRecordIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with the TOOLTABLEII record at index 1 between Result and the error values.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No length check; reading ErrNum needs a fourth entry.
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
        Public ReadOnly Property RecordBuff() As TOOLTABLEII
            Get
                Me.RaiseExceptionIfNecessary
                ' The slot is converted to TOOLTABLEII; a value of another type raises
                ' InvalidCastException.
                Return CType(Me.results(1),TOOLTABLEII)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is slot 2 because the record takes slot 1.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum comes from slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetToolTabRecordIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Result, ErrClass, ErrNum; no record is returned.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The caller's array is kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is read only when the call succeeded and was not cancelled.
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
                ' Slot 2 gives ErrNum in this layout.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetOffsetTabRecordIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with the OFFSETTABLEII record at index 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared array reference, not validated.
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
        Public ReadOnly Property RecordBuff() As OFFSETTABLEII
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is converted to OFFSETTABLEII; a mismatched type raises
                ' InvalidCastException.
                Return CType(Me.results(1),OFFSETTABLEII)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass comes from slot 2, after the record.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum comes from slot 3; with {0US, record, 2UI, 6UI} this returns 6.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetOffsetTabRecordIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three-slot layout for the set variant.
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
                ' Result comes from slot 0, converted to UShort.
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
                ' ErrNum comes from slot 2; the check throws first if the call failed.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetUserTabRecordIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with the USERTABLEII record at index 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Needs at least four entries; no check is made here.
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
        Public ReadOnly Property RecordBuff() As USERTABLEII
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is converted to USERTABLEII, and other types raise InvalidCastException.
                Return CType(Me.results(1),USERTABLEII)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is slot 2, shifted by the record slot.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetUserTabRecordIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Result, ErrClass, ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is stored as passed.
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
                ' ErrClass comes from slot 1, since no record precedes it.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum comes from slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetMagazineTabRecordIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with the MAGAZINETABLEII record at index 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is kept without copying; four entries are needed.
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
        Public ReadOnly Property RecordBuff() As MAGAZINETABLEII
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is converted to MAGAZINETABLEII; a mismatched type raises
                ' InvalidCastException.
                Return CType(Me.results(1),MAGAZINETABLEII)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass comes from slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum comes from slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetMagazineTabRecordIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three-slot layout for the set variant.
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
                ' Result comes from slot 0 after the failure and cancellation check.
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
                ' ErrNum comes from slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetPocketTabRecordIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with the POCKETTABLEII record at index 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not validated; a three-entry array makes ErrNum fail.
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
        Public ReadOnly Property RecordBuff() As POCKETTABLEII
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is converted to POCKETTABLEII, and other types raise
                ' InvalidCastException.
                Return CType(Me.results(1),POCKETTABLEII)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass comes from slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum comes from slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetPocketTabRecordIICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Result, ErrClass, ErrNum.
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
                ' Slot 0 converted to UShort.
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
                ' ErrNum comes from slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveTablesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots in the usual order, Result, ErrClass, ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The caller's array is stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' A cancelled call throws InvalidOperationException here before slot 0 is read.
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
                ' ErrNum comes from slot 2; with {1US, 3UI, 17UI} this returns 17.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RestoreSingleTableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three-slot layout: Result, ErrClass, ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without a length check.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to UShort; a Nothing slot yields 0.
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
                ' ErrNum comes from slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveSingleTableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots, in the same order as the other save and restore types.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is kept as passed and shared with the caller.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is read only after RaiseExceptionIfNecessary finds no error and no
                ' cancellation.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass comes from slot 1, converted to UInteger.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum comes from slot 2; an array with fewer than three entries fails here with
                ' IndexOutOfRangeException.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
End Namespace
