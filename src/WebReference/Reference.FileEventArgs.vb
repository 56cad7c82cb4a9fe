' Wraps the outcome of asynchronous operations in one event-argument class per operation, each
' deriving from AsyncCompletedEventArgs. A Friend constructor receives an Object array of result
' values along with any exception, the cancel flag and the caller's user state, and keeps that
' array. Each read-only property first calls RaiseExceptionIfNecessary, so a failed or cancelled
' call throws instead of yielding values. It then converts one fixed slot of the array to its
' declared type. In every class, slot 0 holds a UInt16 Result and the last two slots hold the
' UInt32 ErrClass and ErrNum, with any operation-specific values between them.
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
    Partial Public Class GetFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values in the order Result, Size, Data, ErrClass, ErrNum, so any array passed
        ''' in needs at least five elements; with a shorter one, the getters for the missing slots
        ''' throw IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in the same assembly can construct this, because the constructor is Friend;
        ''' the base class stores exception, cancelled and userState and exposes them as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires the base constructor call to come first; it is where Error and
            ' Cancelled get the values that RaiseExceptionIfNecessary later checks.
            MyBase.New(exception, cancelled, userState)
            ' Only the array reference is kept, so later changes to the caller's array show
            ' through these getters. Nothing checks it for Nothing here, which would surface as
            ' NullReferenceException on the first property read that gets past the error check.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, and
                ' InvalidOperationException when it was cancelled, so the array is never read in
                ' those cases.
                Me.RaiseExceptionIfNecessary
                ' CType from Object performs a Visual Basic conversion rather than a strict unbox.
                ' A boxed Integer 7 here yields 7US, a negative or above-65535 number throws
                ' OverflowException, and a non-numeric object throws InvalidCastException.
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Size() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' Size sits in slot 1; a boxed UInt32 such as 4096UI comes back unchanged, whereas
                ' a boxed negative Integer throws OverflowException on conversion.
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Data() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 2 converts to String; a Nothing slot yields Nothing rather than an
                ' exception, so callers should test for it before using the text.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' With two values between Result and the error pair, ErrClass lands in slot 3 and
                ' ErrNum in slot 4.
                Return CType(Me.results(3),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PutBinaryFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots only: Result at 0, ErrClass at 1 and ErrNum at 2, so an array of length
        ''' three is enough for every getter below.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                ' Checking here rather than in the constructor lets the object be built and passed
                ' along for a failed or cancelled call; only reading a value throws.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1, which in this three-slot layout directly follows Result.
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetBinaryFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout is Result, Data, ErrClass, ErrNum in slots 0 to 3; unlike
        ''' GetFileCompletedEventArgs, the payload is a byte array in slot 1 and no size slot
        ''' precedes it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Data() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to Byte() is a reference cast, not a copy: the caller gets the same array
                ' instance stored in results, so writing into it changes what the next read of
                ' Data returns. A Nothing slot returns Nothing.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is slot 2 here, matching the four-slot classes that carry one value
                ' after Result.
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSSetSecurityLevelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slots are Result, OldSecurityLevel, ErrClass, ErrNum; slot 1 holds a SECURITYLEVEL value
        ''' rather than a plain number.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property OldSecurityLevel() As SECURITYLEVEL
            Get
                Me.RaiseExceptionIfNecessary
                ' Converts slot 1 with CType to SECURITYLEVEL on every read; nothing caches the
                ' converted value between reads.
                Return CType(Me.results(1),SECURITYLEVEL)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSGetSecurityLevelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same four-slot shape as LogFSSetSecurityLevelCompletedEventArgs, but the value in slot 1
        ''' is exposed as SecurityLevel instead of OldSecurityLevel.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is read from slot 0 after the error check; for a results array of {3US,
                ' level, 0UI, 0UI} it returns 3.
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SecurityLevel() As SECURITYLEVEL
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),SECURITYLEVEL)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is the final slot, index 3; reading it on an array of length 3 throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(3),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSLongFileNamesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result and UseLongFileNames are both UInt16, in slots 0 and 1, followed by ErrClass and
        ''' ErrNum in slots 2 and 3.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property UseLongFileNames() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                ' The value is returned as a 16-bit number, not a Boolean, so callers compare it
                ' numerically; a boxed Integer 1 converts to 1US.
                Return CType(Me.results(1),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSGetNumDriveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Five slots: Result, NumHiddenDrive, NumUserDrive, ErrClass, ErrNum; the two counts are
        ''' adjacent UInt16 values in slots 1 and 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property NumHiddenDrive() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1 as a count; the conversion accepts any boxed integer type within 0
                ' to 65535, so a boxed Integer 2 returns 2 and a boxed -1 throws
                ' OverflowException.
                Return CType(Me.results(1),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property NumUserDrive() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                ' NumUserDrive is slot 2. Swapping its index with slot 1 would silently exchange
                ' the two counts, since both have the same type and no check tells them apart.
                Return CType(Me.results(2),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' With two values after Result, ErrClass moves to slot 3 here.
                Return CType(Me.results(3),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSGetDriveListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots with a single String, DriveName, in slot 1 between Result and the error pair.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property DriveName() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The whole slot comes back as one String; nothing here parses or splits it, and a
                ' Nothing slot yields Nothing.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSGetHiddenDriveListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as LogFSGetDriveListCompletedEventArgs: Result, DriveName, ErrClass, ErrNum
        ''' in slots 0 to 3, so code reading either can use the same indices.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property DriveName() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Uses the same DriveName slot as the other drive-name class, but the two are
                ' distinct types, so one cannot be cast to the other.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSGetDrivePathCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 1 carries DrivePath as a String; slots 0, 2 and 3 follow the shared Result,
        ''' ErrClass, ErrNum pattern.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property DrivePath() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A string held in slot 1 is returned unchanged; a boxed number would be turned
                ' into its text form by the conversion instead of failing, so an Integer 5 reads
                ' as "5".
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSAddDriveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries no value of its own beyond Result, ErrClass and ErrNum, in slots 0 to 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                ' A Cancelled flag of True makes this getter throw InvalidOperationException even
                ' when the array holds a valid Result.
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is slot 1 because nothing sits between it and Result in this layout.
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSRemoveDriveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Uses the same three-slot layout as LogFSAddDriveCompletedEventArgs. An empty results
        ''' array passes construction but makes each getter throw IndexOutOfRangeException once the
        ''' error check passes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed UInt16 5 in slot 0 reads back as 5, while a boxed Long 70000 throws
                ' OverflowException.
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSReloadDriveListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Another three-slot layout: Result, ErrClass, ErrNum.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' When the call ended with an exception, reading ErrClass throws
                ' TargetInvocationException rather than returning, so ErrClass and ErrNum only
                ' describe calls that completed without an exception.
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSCreateDirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slots 0 to 2 hold Result, ErrClass and ErrNum; there is no output value.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is read from the last slot, 2; with a results array such as {0US, 1UI,
                ' 32UI} it returns 32.
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSCreateFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same three-slot shape as LogFSCreateDirCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                ' The getter re-reads and re-converts slot 0 on every access; nothing is cached,
                ' so repeated reads repeat the error check too.
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSGetFileSizeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result, Size, ErrClass, ErrNum in slots 0 to 3; unlike GetFileCompletedEventArgs there
        ''' is no Data slot, so ErrClass sits one index earlier.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Size() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' Size is read as UInt32 from slot 1, which limits it to 0 through 4294967295; a
                ' boxed Long beyond that throws OverflowException.
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSGetFileAttribCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 1 holds Attrib as a UInt32, between Result and the error pair.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Attrib() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' The attribute value is returned as a raw number with no interpretation of its
                ' bits here; a boxed UInt32 such as 33UI comes back as 33.
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSSetFileAttribCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Result, ErrClass, ErrNum, with no attribute value returned.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSChangeFileAttribCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same three-slot layout as LogFSSetFileAttribCompletedEventArgs, in a distinct class.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSFindFirstCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Five slots: Result, FindData, Finder, ErrClass, ErrNum, with a FILEFINDDATA value in
        ''' slot 1 and a UInt32 in slot 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property FindData() As FILEFINDDATA
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),FILEFINDDATA)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Finder() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' Finder is slot 2, a UInt32; a boxed 0UI returns 0 and a negative boxed Integer
                ' throws OverflowException.
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSFindNextCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Five slots like LogFSFindFirstCompletedEventArgs, except slot 2 is the Boolean Found
        ''' instead of a UInt32.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property FindData() As FILEFINDDATA
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),FILEFINDDATA)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Found() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to Boolean follows Visual Basic rules, so a boxed numeric 0 gives False
                ' and any other number gives True, while a non-convertible object throws
                ' InvalidCastException.
                Return CType(Me.results(2),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is slot 4, the fifth element; an array of four elements makes this getter
                ' throw IndexOutOfRangeException.
                Return CType(Me.results(4),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSFindCloseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result, ErrClass, ErrNum in slots 0 to 2, with no search values returned.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSRemoveFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three-slot layout: Result at 0, ErrClass at 1, ErrNum at 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading ErrClass does not touch slot 2, so a two-element array still serves
                ' Result and ErrClass, and only ErrNum fails.
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogFSRemoveDirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Last class in the file; its getters use the same indices as
        ''' LogFSRemoveFileCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.UInt16
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.UInt16)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrClass() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),System.UInt32)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ErrNum() As System.UInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' As with every getter here, a cancelled call throws before slot 2 is read, so
                ' ErrNum is never returned for a cancelled operation.
                Return CType(Me.results(2),System.UInt32)
            End Get
        End Property
    End Class
    
End Namespace
