' Each class carries the outcome of one asynchronous web service call to its completion handler.
' It is built from an Object array of reply values plus the exception, the cancelled flag and the
' caller's user state, and the base AsyncCompletedEventArgs keeps the last three. Every typed
' property first asks the base class to throw if the call failed or was cancelled, then reads one
' fixed index of the array and converts it. In every class the UShort Result sits at index 0, any
' outputs of that call follow in order, and ErrClass and ErrNum take the two highest indices any
' property reads.
Option Strict On
Option Explicit On


Namespace WebReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetServoParCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values as handed in. The reference is kept, not copied, and its length
        ''' is never checked, so a missing slot shows up only as IndexOutOfRangeException when the
        ''' getter for that slot runs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to code in this assembly. The reply array comes first,
        ''' followed by the three values that go to AsyncCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the exception, the cancelled flag and the user state.
            ' RaiseExceptionIfNecessary reads the first two, so they must arrive unchanged for the
            ' getters below to fail as they should.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                ' Throws TargetInvocationException wrapping the stored exception if the call
                ' failed, otherwise InvalidOperationException if it was cancelled. Only when both
                ' checks pass is the array read.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to UShort is a runtime conversion, not a plain unbox. A boxed
                ' Integer 300 becomes 300, Nothing becomes 0, and a boxed 70000 or a negative
                ' number raises OverflowException.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' This call returns no outputs of its own, so ErrClass follows Result directly at
                ' index 1 and ErrNum sits at index 2; the array needs at least three elements.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' The check is not cached and runs again on every read, so each property of a
                ' failed or cancelled call throws on its own, not just the first one read.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetCNCRegKeyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Five slots are read here: Result, ValueLen, Value, ErrClass and ErrNum, at indices 0 to
        ''' 4.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction contract as every other class in this namespace: the reply array
        ''' first, then the values kept by AsyncCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' The return code at index 0 is separate from the exception that
                ' RaiseExceptionIfNecessary reports. A call that finished without an exception
                ' still reports through this value, and the two are checked independently.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ValueLen() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' ValueLen and Value come from separate slots and are never compared here. A
                ' length of 8 beside a 16-byte array is passed on as is.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Value() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Arrays go through a reference cast. Anything other than a Byte array or Nothing
                ' in slot 2 raises InvalidCastException, and the caller gets the same instance
                ' held in results, so writes to it are seen by later reads of Value.
                Return CType(Me.results(2),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Value sits between ValueLen and the error fields, so ErrClass is at index 3 here
                ' rather than 1 as in the classes with no outputs. Inserting an output would shift
                ' both error indices.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum reads the highest index, 4, so a results array of four or fewer elements
                ' fails here first while the lower getters still work.
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetSecurityDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots: Result, Data, ErrClass and ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                ' Each getter repeats this check before touching results, so the array is never
                ' read when the call reports an error or a cancel.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Data() As SECURDATA
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is cast to SECURDATA with no conversion attempted. A value of any other
                ' type there raises InvalidCastException.
                Return CType(Me.results(1),SECURDATA)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Data takes index 1, so ErrClass moves up to index 2 and ErrNum to index 3.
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
    Partial Public Class SetSecurityDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots only: Result, ErrClass and ErrNum, the same layout as every class here that
        ''' returns no data of its own.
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
                ' The conversion accepts any boxed numeric from 0 to 65535, so a reply typed as
                ' Integer still reads correctly as long as it stays in that range.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' With this three-slot layout, an array of length 2 lets Result and ErrClass read
                ' successfully while ErrNum throws IndexOutOfRangeException.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' UInteger conversion accepts 0 to 4294967295. A negative boxed number raises
                ' OverflowException rather than wrapping around.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetIpAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same three-slot layout as the other calls with no outputs: 0 Result, 1 ErrClass, 2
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
                ' A cancelled call throws here even if results was filled in, because the flags
                ' are checked before the array is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass and ErrNum are read independently of Result. A handler that reads only
                ' one of them still runs the full exception check first.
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
    Partial Public Class GetProcInInputCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with ProcInfo at index 1 between Result and the error fields.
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
        Public ReadOnly Property ProcInfo() As INPUTINFO
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast to INPUTINFO attempts no conversion. A slot holding any other type
                ' raises InvalidCastException.
                Return CType(Me.results(1),INPUTINFO)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ProcInfo takes index 1, so the error fields sit at 2 and 3, the same positions
                ' as in GetSecurityDataCompletedEventArgs.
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
    Partial Public Class SndProcInpDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: only the return code and the two error values come back for this call.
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
                ' Read like every Result, through the runtime UShort conversion after the
                ' exception check, so Nothing in slot 0 yields 0.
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
    Partial Public Class GetPartProgramLinesExCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Eleven slots: Result at 0, PPLine1 to PPLine8 at 1 to 8, ErrClass at 9 and ErrNum at 10.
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
                ' Result is read from index 0 even though this layout is the longest here; only
                ' the indices after it change from class to class.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property PPLine1() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Each PPLineN reads slot N, so PPLine1 is index 1 and PPLine8 is index 8. The
                ' lines are returned as raw byte arrays with no text decoding here.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property PPLine2() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property PPLine3() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Each line getter reads only its own index, so reading PPLine3 does not depend on
                ' PPLine1 or PPLine2 being present or non-Nothing.
                Return CType(Me.results(3),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property PPLine4() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property PPLine5() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' A line slot holding Nothing comes back as Nothing. A slot of another type raises
                ' InvalidCastException, because arrays are cast, not converted.
                Return CType(Me.results(5),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property PPLine6() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(6),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property PPLine7() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(7),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property PPLine8() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' PPLine8 is the last line slot. Its array is the instance stored in results, so
                ' changes made by the caller persist for later reads.
                Return CType(Me.results(8),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 9 comes right after the eight line slots. A results array of length 10
                ' still serves every line getter but makes ErrNum fail.
                Return CType(Me.results(9),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum at index 10 needs an array of at least eleven elements.
                Return CType(Me.results(10),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetMdiStringExCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots, the same layout as the other calls with no outputs.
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
                ' The exception check comes first, so a failed call never reaches the conversion
                ' of slot 0.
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
                ' ErrNum is at index 2 in this short layout, as in every three-slot class here.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetExpireDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Six slots: Result at 0, Day, Month and Year at 1 to 3, then ErrClass and ErrNum at 4 and
        ''' 5.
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
        Public ReadOnly Property Day() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Day, Month and Year are separate UShort values with no range check here, so a
                ' Day of 31 with a Month of 2 is returned as given.
                Return CType(Me.results(1),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Month() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Month is read from its own slot, independent of Day and Year. A missing slot 2
                ' fails only this getter and those above it.
                Return CType(Me.results(2),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Year() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Year goes through the same UShort conversion, so a boxed value above 65535
                ' raises OverflowException rather than being truncated.
                Return CType(Me.results(3),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' The three date parts push ErrClass to index 4 and ErrNum to index 5.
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
    Partial Public Class GetRemainingTimeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with remTime at index 1.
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
        Public ReadOnly Property remTime() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' Uses the runtime Long conversion: a boxed Integer widens, and a boxed Double is
                ' rounded to the nearest whole number, with halves going to the even neighbour, so
                ' 2.5 becomes 2.
                Return CType(Me.results(1),Long)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' remTime occupies index 1, so the error fields are at 2 and 3.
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
    Partial Public Class GenerateUserKeyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with keyUser at index 1.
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
        Public ReadOnly Property keyUser() As String()
            Get
                Me.RaiseExceptionIfNecessary
                ' The String array is cast, not converted. The caller gets the stored instance,
                ' and a slot of any other type raises InvalidCastException.
                Return CType(Me.results(1),String())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass at index 2 follows the single output slot.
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
    Partial Public Class WriteActivationKeyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Result, ErrClass and ErrNum.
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
                ' The exception check runs before the slot is read, so the value here belongs to a
                ' call that neither failed nor was cancelled.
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
    Partial Public Class GetAvailableCustomEventsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Five slots: Result, NumEvents, EventData, ErrClass and ErrNum.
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
        Public ReadOnly Property NumEvents() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' NumEvents and EventData come from different slots, and the count is not checked
                ' against EventData.Length here.
                Return CType(Me.results(1),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property EventData() As MONCUSTOMEVENTINFO()
            Get
                Me.RaiseExceptionIfNecessary
                ' Array cast: slot 2 must hold a MONCUSTOMEVENTINFO array or Nothing, otherwise
                ' InvalidCastException is raised.
                Return CType(Me.results(2),MONCUSTOMEVENTINFO())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' The count and the array take indices 1 and 2, so ErrClass is at 3 and ErrNum at
                ' 4.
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
    Partial Public Class MonOpenChannelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with ChannelID at index 1.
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
        Public ReadOnly Property ChannelID() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ChannelID converts as UInteger, unlike the UShort VariableID in
                ' MonAddVariableCompletedEventArgs, so boxed values up to 4294967295 are accepted.
                Return CType(Me.results(1),UInteger)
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
    Partial Public Class MonCloseChannelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots; closing a channel returns nothing beyond the return code and the error
        ''' values.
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
                ' Same read path as every Result: exception check, then runtime UShort conversion
                ' of index 0.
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
    Partial Public Class MonAddVariableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with VariableID at index 1.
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
        Public ReadOnly Property VariableID() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' VariableID uses the UShort conversion, so a boxed value above 65535 raises
                ' OverflowException.
                Return CType(Me.results(1),UShort)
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
    Partial Public Class MonDeleteVariableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Result, ErrClass and ErrNum.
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
                ' With no outputs, ErrClass is at index 1.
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
    Partial Public Class MonStartSamplingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots, the same layout as MonStopSamplingCompletedEventArgs.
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
                ' The exception check comes first, so a cancelled start reports through an
                ' exception, not through this value.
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
    Partial Public Class MonStopSamplingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Result, ErrClass and ErrNum.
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
                ' ErrNum at index 2 needs an array of at least three elements.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MonGetVariableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Six slots: Result, NumSampleRead, DataBuffer, TimeBuffer, ErrClass and ErrNum.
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
        Public ReadOnly Property NumSampleRead() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' The sample count is its own slot and is not compared here with the lengths of
                ' DataBuffer or TimeBuffer.
                Return CType(Me.results(1),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property DataBuffer() As Double()
            Get
                Me.RaiseExceptionIfNecessary
                ' DataBuffer and TimeBuffer are read from slots 2 and 3 independently, and nothing
                ' here checks that they have the same length.
                Return CType(Me.results(2),Double())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property TimeBuffer() As Long()
            Get
                Me.RaiseExceptionIfNecessary
                ' TimeBuffer is a Long array cast from slot 3. A Double or Integer array stored
                ' there raises InvalidCastException, because element types are not converted.
                Return CType(Me.results(3),Long())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' The count and the two buffers fill indices 1 to 3, so ErrClass is at 4 and
                ' ErrNum at 5.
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
    Partial Public Class MonGetVariableSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Five slots. Unlike MonGetVariableCompletedEventArgs there is no sample count, and both
        ''' buffers are Byte arrays at indices 1 and 2.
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
        Public ReadOnly Property DataBuffer() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' DataBuffer here is raw bytes with no conversion to numbers. A Double array in
                ' this slot raises InvalidCastException.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property TimeBuffer() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at index 3 here but at 4 in MonGetVariableCompletedEventArgs, so
                ' code handling both types cannot assume one layout.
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
    Partial Public Class MonGetDryRunCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Six slots in the same positions as MonGetVariableCompletedEventArgs, with a MONDRYRUN
        ''' array at index 2.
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
        Public ReadOnly Property numSampleRead() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' numSampleRead is read separately from readData and timeBuffer, and is not
                ' compared with either array's length here.
                Return CType(Me.results(1),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property readData() As MONDRYRUN()
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 2 must hold a MONDRYRUN array or Nothing; any other type raises
                ' InvalidCastException.
                Return CType(Me.results(2),MONDRYRUN())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property timeBuffer() As Long()
            Get
                Me.RaiseExceptionIfNecessary
                ' timeBuffer is cast as a Long array, the same element type as in
                ' MonGetVariableCompletedEventArgs.
                Return CType(Me.results(3),Long())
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
                ' ErrNum at index 5 is the highest slot read, so the array needs at least six
                ' elements.
                Return CType(Me.results(5),UInteger)
            End Get
        End Property
    End Class
    
End Namespace
