' Carries the outcome of six asynchronous operations to their completion handlers, with one class
' per operation and each deriving from AsyncCompletedEventArgs. Whoever raises completion passes
' an object array of returned values, plus any error, the cancel flag and the user state. The
' class keeps that array and exposes each slot through a typed read-only property. Every getter
' first calls RaiseExceptionIfNecessary, so reading any value after a failed or cancelled call
' throws instead of returning data. In each array, slot 0 holds a UShort Result, the operation's
' other outputs follow it, and ErrClass and ErrNum take the last two slots.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MonGetMovCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Positional output values of the call. The index order must match the getters below, and
        ''' nothing checks the array's length or element types.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can build these arguments. The base
        ''' constructor records error, cancellation and user state. The array reference is stored as
        ''' given, so later changes to that array show through the properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, or
                ' InvalidOperationException when it was cancelled, before the array is touched.
                Me.RaiseExceptionIfNecessary
                ' CType from a boxed Object converts at run time. A Nothing slot yields 0, and a
                ' numeric value outside 0 to 65535 raises OverflowException.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property numSampleRead() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' The sample count sits in its own slot, and nothing here ties it to the length of
                ' the readData array.
                Return CType(Me.results(1),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property readData() As MONENTEMOVI()
            Get
                Me.RaiseExceptionIfNecessary
                ' Array slots are cast directly, so a Nothing slot returns Nothing and an element
                ' of another type throws InvalidCastException. The caller receives the stored
                ' array itself.
                Return CType(Me.results(2),MONENTEMOVI())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property timeBuffer() As Long()
            Get
                Me.RaiseExceptionIfNecessary
                ' With six slots, indices 0 to 5 run Result, numSampleRead, readData, timeBuffer,
                ' ErrClass, ErrNum, so this Long array is at 3.
                Return CType(Me.results(3),Long())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at 4 here because three data slots precede it. In classes with fewer
                ' outputs it moves down, for example to 2 in GetDriveBasicInfoCompletedEventArgs.
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Last slot. An array shorter than six elements makes this getter throw
                ' IndexOutOfRangeException even when the call succeeded.
                Return CType(Me.results(5),UInteger)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDriveBasicInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots in order: Result, DriveBasicInfo, ErrClass, ErrNum.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Identical to the other constructors. Only the expected array layout differs between
        ''' classes.
        ''' </summary>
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
        Public ReadOnly Property DriveBasicInfo() As DRIVEBASICINFO
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast to DRIVEBASICINFO. An element of an unrelated type throws
                ' InvalidCastException rather than returning a default.
                Return CType(Me.results(1),DRIVEBASICINFO)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' With one data slot, ErrClass is at index 2 and ErrNum at index 3.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadStatisticsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots in order: Result, the Long array Value, ErrClass, ErrNum.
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
        Public ReadOnly Property Value() As Long()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored Long array, so every handler reading the same event arguments
                ' sees the same array instance.
                Return CType(Me.results(1),Long())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Same pairing as the other classes: ErrClass just before ErrNum at the end of the
                ' array.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadStatisticsBaseFrequencyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with a single Long rather than an array at index 1.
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
        Public ReadOnly Property baseFrequency() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' Unlike the array properties, a Nothing slot converts to 0 here rather than
                ' Nothing, so a missing value cannot be told apart from a returned 0.
                Return CType(Me.results(1),Long)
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetActiveAmpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Five slots in order: Result, ActiveAmp, RunningAmp, ErrClass, ErrNum.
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
        Public ReadOnly Property ActiveAmp() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' ActiveAmp and RunningAmp are both UShort. If their order in the array were
                ' swapped, the casts would still succeed and the two values would be exchanged
                ' without any error.
                Return CType(Me.results(1),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property RunningAmp() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 2. For example, an array of {0, 1, 3, 0, 0} gives ActiveAmp 1 and
                ' RunningAmp 3.
                Return CType(Me.results(2),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at index 3 in this five-slot layout and ErrNum at 4.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetActiveAmpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots and no data outputs: Result, ErrClass, ErrNum.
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
                ' Result alone reports the outcome of the set operation. Its meaning comes from
                ' the remote side and is not interpreted here.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' With no data slots, ErrClass directly follows Result at index 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2 is the last slot, so a three-element array is the minimum for every
                ' getter of this class to succeed.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
End Namespace
