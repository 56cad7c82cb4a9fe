' Wraps the outcome of asynchronous calls so completion handlers can read typed values instead of
' a raw object array. Each class inherits AsyncCompletedEventArgs and receives a positional object
' array together with the error, cancellation flag and user state through a Friend constructor,
' keeping the array as given. Every property first calls RaiseExceptionIfNecessary, so reading any
' value after a failed or cancelled call throws instead of returning data; it then converts one
' fixed array slot to its declared type. In every class slot 0 is Result and the last two slots
' are ErrClass then ErrNum, with any call-specific outputs in between, so whoever builds the array
' must follow exactly that order.
Namespace WebReference
''' <summary>
''' Four slots: Result at index 0, a Double Value at 1, ErrClass at 2 and ErrNum at 3; an array
''' shorter than four makes the later getters throw IndexOutOfRangeException once the error checks
''' pass.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVarJOGCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Keeps the caller's array by reference, because assigning an array copies no elements, so a
    ''' later change to it by the creator shows through these properties.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend, so only code in the same assembly can build these arguments; exception, cancelled
    ''' and userState go to the base class, which exposes them as Error, Cancelled and UserState.
    ''' The array is not checked for null or length here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As UShort
        Get
            ' Throws TargetInvocationException wrapping Error when the call failed, or
            ' InvalidOperationException when it was cancelled, so no slot is read in either case;
            ' Error is checked first when both are set.
            Me.RaiseExceptionIfNecessary
            ' CType follows Visual Basic conversion rules: a boxed UShort unboxes directly,
            ' Nothing becomes 0, and a numeric value outside 0 to 65535 raises OverflowException.
            Return CType(Me.results(0),UShort)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Value() As Double
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is converted to Double, so an integral value widens without loss, for example
            ' a boxed UShort 12 reads as 12.0.
            Return CType(Me.results(1),Double)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property ErrClass() As UInteger
        Get
            Me.RaiseExceptionIfNecessary
            ' ErrClass sits right after the single output, at index 2 here but at index 1 in the
            ' classes that return no output.
            Return CType(Me.results(2),UInteger)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property ErrNum() As UInteger
        Get
            Me.RaiseExceptionIfNecessary
            ' Every getter repeats the error check, so a handler reading all four properties of a
            ' failed call throws on the first one it touches.
            Return CType(Me.results(3),UInteger)
        End Get
    End Property
End Class

''' <summary>
''' Three slots and no output value: Result at 0, ErrClass at 1, ErrNum at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetVarJOGCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' No getter reads past index 2, so elements beyond the third are ignored rather than rejected.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' A non-null exception or a true cancelled makes every getter below throw, whatever the array
    ''' holds.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As UShort
        Get
            Me.RaiseExceptionIfNecessary
            ' With a Nothing array this line raises NullReferenceException, because nothing guards
            ' the field before indexing.
            Return CType(Me.results(0),UShort)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property ErrClass() As UInteger
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 1 here, one lower than in GetVarJOGCompletedEventArgs, because there is no
            ' Value slot in between.
            Return CType(Me.results(1),UInteger)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property ErrNum() As UInteger
        Get
            Me.RaiseExceptionIfNecessary
            ' Converted with the same rules as Result, so a Nothing slot reads as 0 rather than
            ' failing.
            Return CType(Me.results(2),UInteger)
        End Get
    End Property
End Class

''' <summary>
''' Same three-slot layout as SetVarJOGCompletedEventArgs: Result, ErrClass, ErrNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetVarUASCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As UShort
        Get
            Me.RaiseExceptionIfNecessary
            ' Because Nothing converts to 0, a missing Result cannot be told apart from a returned
            ' 0 by reading this property alone.
            Return CType(Me.results(0),UShort)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property ErrClass() As UInteger
        Get
            Me.RaiseExceptionIfNecessary
            ' UInteger conversion rejects negative numbers: a boxed Integer -1 raises
            ' OverflowException instead of wrapping to 4294967295.
            Return CType(Me.results(1),UInteger)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property ErrNum() As UInteger
        Get
            Me.RaiseExceptionIfNecessary
            ' Read from index 2, the last slot of this three-element layout.
            Return CType(Me.results(2),UInteger)
        End Get
    End Property
End Class

''' <summary>
''' Four slots like GetVarJOGCompletedEventArgs, but Value at index 1 is a UShort rather than a
''' Double.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVarRCMCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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
    Public ReadOnly Property Value() As UShort
        Get
            Me.RaiseExceptionIfNecessary
            ' Converting to UShort narrows floating values with banker's rounding, so a boxed
            ' Double 2.5 reads as 2 and 3.5 as 4, while a negative value raises OverflowException.
            Return CType(Me.results(1),UShort)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property ErrClass() As UInteger
        Get
            Me.RaiseExceptionIfNecessary
            ' Shifted to index 2 by the Value slot before it.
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

''' <summary>
''' Three slots: Result, ErrClass, ErrNum; unlike GetVarRCMCompletedEventArgs it carries no Value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetVarRCMCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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
            ' Index 1 because only Result precedes it.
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

''' <summary>
''' Four slots with a UShort Value at index 1, the same shape as GetVarRCMCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVarCYCTIMECompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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
    Public ReadOnly Property Value() As UShort
        Get
            Me.RaiseExceptionIfNecessary
            ' Value shares the UShort conversion of Result, so a Nothing slot reads as 0 here as
            ' well.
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
            ' Index 3: Result and Value occupy 0 and 1, and ErrClass takes 2.
            Return CType(Me.results(3),UInteger)
        End Get
    End Property
End Class

''' <summary>
''' Three slots: Result, ErrClass, ErrNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetVarCYCTIMECompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The assignment stores the reference only; constructing these arguments never allocates a
        ' new array.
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

''' <summary>
''' Four slots; Value at index 1 is a UShort.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetProcVarWordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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
    Public ReadOnly Property Value() As UShort
        Get
            Me.RaiseExceptionIfNecessary
            ' Same narrowing as Result: a boxed Integer 70000 exceeds 65535 and raises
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

''' <summary>
''' Three slots with no Value: Result, ErrClass, ErrNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetProcVarWordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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
            ' Index 2, where ErrNum sits in every three-slot class here.
            Return CType(Me.results(2),UInteger)
        End Get
    End Property
End Class

''' <summary>
''' Four slots; Value at index 1 is a Double, as in GetVarJOGCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetProcVarDoubleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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
    Public ReadOnly Property Value() As Double
        Get
            Me.RaiseExceptionIfNecessary
            ' A boxed String is parsed by the Visual Basic conversion under the current culture;
            ' text that does not parse raises InvalidCastException.
            Return CType(Me.results(1),Double)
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

''' <summary>
''' Three slots: Result, ErrClass, ErrNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetProcVarDoubleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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

''' <summary>
''' Three slots and no string output: Result, ErrClass, ErrNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetMdiStringCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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

''' <summary>
''' Three slots: Result, ErrClass, ErrNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetProcessModeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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

''' <summary>
''' Three slots: Result, ErrClass, ErrNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SelectProcessCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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

''' <summary>
''' Four slots: Result at 0, ProcNum as a UShort at 1, ErrClass at 2, ErrNum at 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSelectedProcessCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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
    Public ReadOnly Property ProcNum() As UShort
        Get
            Me.RaiseExceptionIfNecessary
            ' ProcNum occupies the position that Value takes in the other four-slot classes, so
            ' the same array shape serves both.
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

''' <summary>
''' Three slots: Result, ErrClass, ErrNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SelectProcAxisCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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

''' <summary>
''' Three slots: Result, ErrClass, ErrNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SelectPartProgramCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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

''' <summary>
''' Three slots: Result, ErrClass, ErrNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SelectPartProgramFromDriveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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

''' <summary>
''' Six slots: Result 0, Level 1, Main 2, Sub 3, ErrClass 4, ErrNum 5; the two strings push the
''' error pair to the end.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetActivePartProgramCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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
    Public ReadOnly Property Level() As UShort
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),UShort)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Main() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A String conversion leaves Nothing as Nothing, so check Main before calling string
            ' members on it.
            Return CType(Me.results(2),String)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property [Sub]() As String
        Get
            ' The property name is bracketed in its declaration because Sub is a Visual Basic
            ' keyword; it reads slot 3 the same way Main reads slot 2.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),String)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property ErrClass() As UInteger
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 4, after the four leading slots.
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

''' <summary>
''' Same six-slot layout and types as GetActivePartProgramCompletedEventArgs, so code reading one
''' can read the other by the same property names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetActivePartProgramFullPathCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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
    Public ReadOnly Property Level() As UShort
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),UShort)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Main() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),String)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property [Sub]() As String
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

''' <summary>
''' Eleven slots: Result at 0, PPLine1 to PPLine8 at 1 to 8, ErrClass at 9 and ErrNum at 10; PPLineN
''' always reads index N.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPartProgramLinesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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
    Public ReadOnly Property PPLine1() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Each line is converted separately, so a Nothing slot gives Nothing for that line
            ' only.
            Return CType(Me.results(1),String)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property PPLine2() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),String)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property PPLine3() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),String)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property PPLine4() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(4),String)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property PPLine5() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(5),String)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property PPLine6() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(6),String)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property PPLine7() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(7),String)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property PPLine8() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(8),String)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property ErrClass() As UInteger
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 9: Result and the eight line slots come first.
            Return CType(Me.results(9),UInteger)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property ErrNum() As UInteger
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 10, so the array must hold at least eleven elements for this getter to
            ' succeed.
            Return CType(Me.results(10),UInteger)
        End Get
    End Property
End Class

''' <summary>
''' Five slots: Result 0, AxesNum 1, an AXORIGNUM array at 2, ErrClass 3, ErrNum 4.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAxOriginNumCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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
            ' Nothing here ties AxesNum to the length of the array in the next slot; compare them
            ' before indexing by count.
            Return CType(Me.results(1),UShort)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property AxOriginNum() As AXORIGNUM()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array itself, not a copy, so every handler that reads it shares
            ' the same elements and a change made by one is seen by the others; a slot holding
            ' another type raises InvalidCastException.
            Return CType(Me.results(2),AXORIGNUM())
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property ErrClass() As UInteger
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 3 because the array slot sits between the count and the error pair.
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

''' <summary>
''' Five slots: Result 0, NumAxis 1, a GETINTDATA array at 2, ErrClass 3, ErrNum 4, mirroring
''' GetAxOriginNumCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAxesPositionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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
    Public ReadOnly Property NumAxis() As UShort
        Get
            Me.RaiseExceptionIfNecessary
            ' NumAxis is read independently of IntPos; no check here makes it equal IntPos.Length.
            Return CType(Me.results(1),UShort)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property IntPos() As GETINTDATA()
        Get
            Me.RaiseExceptionIfNecessary
            ' Same shared-reference behaviour as AxOriginNum: each read hands back the one stored
            ' array.
            Return CType(Me.results(2),GETINTDATA())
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
            ' Last of the five slots.
            Return CType(Me.results(4),UInteger)
        End Get
    End Property
End Class

''' <summary>
''' Four slots: Result 0, a GETINFO1DATA at 1, ErrClass 2, ErrNum 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetNcInfo1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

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
    Public ReadOnly Property GetInfo() As GETINFO1DATA
        Get
            Me.RaiseExceptionIfNecessary
            ' Converted straight to GETINFO1DATA from slot 1; an object of another type there
            ' raises InvalidCastException.
            Return CType(Me.results(1),GETINFO1DATA)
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
            ' Index 3, the final slot of this four-element layout.
            Return CType(Me.results(3),UInteger)
        End Get
    End Property
End Class

End Namespace
