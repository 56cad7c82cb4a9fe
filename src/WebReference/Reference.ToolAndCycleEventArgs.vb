' Carries the outcome of each asynchronous web service call to its completion handler, with one
' class per operation. Each class keeps the positional results array passed to its constructor and
' hands the error, cancellation flag and user state to the AsyncCompletedEventArgs base. Every
' property first calls RaiseExceptionIfNecessary, so reading a value after a failed or cancelled
' call throws instead of returning missing data. Values are read by fixed index. Slot 0 is always
' Result, ErrClass and ErrNum always fill the last two slots, and any operation-specific values
' sit between them in declaration order.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    ''' <summary>
    ''' Completion data for SaveBackupMemory, read from a three-slot results array as Result,
    ''' ErrClass and ErrNum. DebuggerStepThrough makes the debugger step over these members.
    ''' DesignerCategory "code" keeps design tools from opening the class in a visual designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveBackupMemoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values in the order the caller packed them: index 0 is Result, 1 is ErrClass and
        ''' 2 is ErrNum. The field holds the caller's array reference rather than a copy, so later
        ''' writes to that array show through the properties.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build the object. When exception is set, every
        ''' getter throws before touching results, so the array is never read in that case.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the error, cancellation flag and user state that
            ' RaiseExceptionIfNecessary checks and the handler reads.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' If Error is set, this throws a TargetInvocationException wrapping it; otherwise,
                ' if Cancelled is true, it throws InvalidOperationException. It runs before the
                ' array access so the real failure surfaces instead of an index or null-reference
                ' error.
                Me.RaiseExceptionIfNecessary
                ' CType converts the boxed element to UShort. An element of an incompatible type
                ' throws InvalidCastException, and a numeric value outside 0 to 65535 throws
                ' OverflowException.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1. An array with fewer than two elements raises IndexOutOfRangeException
                ' here, after the error check has passed.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 2 is the final slot in this three-element layout. If the packing order
                ' changes, these indexes must change with it, or ErrClass and ErrNum would
                ' silently swap.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for RestoreBackupMemory. It uses the same three-slot layout as
    ''' SaveBackupMemory: Result at 0, ErrClass at 1 and ErrNum at 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RestoreBackupMemoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Shared by reference with the code that raised the event, and never checked for length
        ''' here; a short array fails only when the missing slot is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception, cancelled and userState arguments go straight to the base; only results
        ''' is kept locally.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Guards the read, so a cancelled restore throws InvalidOperationException rather
                ' than yielding a default zero.
                Me.RaiseExceptionIfNecessary
                ' Result comes from slot 0 as an unsigned 16-bit value.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is converted to UInteger, so a negative boxed number in this slot
                ' throws OverflowException.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is the last element, index 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ToolSearch, read from five slots. For example, an array {r, t, p, c, n}
    ''' yields Result = r, ToolIndex = t, Pocket = p, ErrClass = c and ErrNum = n.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ToolSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Five positional values. The two error codes sit after the search outputs, at indexes 3
        ''' and 4, not at 1 and 2 as in the three-slot classes.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can construct this object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Every getter repeats this check, so the first property a handler reads is the
                ' one that throws on failure.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 holds the signed 16-bit ToolIndex. A boxed value outside -32768 to 32767
        ''' overflows in the CType conversion.
        ''' </summary>
        Public ReadOnly Property ToolIndex() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' The conversion runs on each read; the value is not cached.
                Return CType(Me.results(1),Short)
            End Get
        End Property
        
        Public ReadOnly Property Pocket() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' Pocket comes from slot 2, also as Short.
                Return CType(Me.results(2),Short)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass moves to index 3 in this layout because two search outputs come first.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at index 4, the last slot; a four-element array fails here with
                ' IndexOutOfRangeException.
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ToolSearchLife. It uses the same five-slot layout as ToolSearch: Result,
    ''' ToolIndex, Pocket, ErrClass, ErrNum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ToolSearchLifeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the caller's array as is. Its order must match the property indexes below.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes the status fields to the base and keeps results for the typed getters.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Throws on error or cancellation before any slot is touched.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ToolIndex() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' ToolIndex is read from index 1 and narrowed to Short.
                Return CType(Me.results(1),Short)
            End Get
        End Property
        
        Public ReadOnly Property Pocket() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' Pocket is read from index 2.
                Return CType(Me.results(2),Short)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3 holds ErrClass, which follows the two Short outputs.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 4 holds ErrNum.
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ToolSearchDir, with the five-slot ToolSearch layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ToolSearchDirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Five values, with Result first and the error pair last.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can create the object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Cancelled or failed calls throw here, so no default values leak to the handler.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ToolIndex() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' ToolIndex comes from slot 1.
                Return CType(Me.results(1),Short)
            End Get
        End Property
        
        Public ReadOnly Property Pocket() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' Pocket comes from slot 2.
                Return CType(Me.results(2),Short)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at slot 3; swapping the two error indexes would mislabel them
                ' without any runtime error, since both are UInteger.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at slot 4.
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ToolSearchLifeDir. It uses the same five-slot order as the other tool
    ''' search classes, so a handler can read ToolIndex and Pocket the same way for all four.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ToolSearchLifeDirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The layout is Result, ToolIndex, Pocket, ErrClass, ErrNum.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference without validating its length or element types.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Error is checked before Cancelled, so a call that both failed and was cancelled
                ' reports the TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ToolIndex() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' ToolIndex is at index 1, as a signed 16-bit value.
                Return CType(Me.results(1),Short)
            End Get
        End Property
        
        Public ReadOnly Property Pocket() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' Pocket is at index 2.
                Return CType(Me.results(2),Short)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at index 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at index 4.
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ToolSameFamily, with five slots: Result, then ToolInMaga and
    ''' ToolsOutMaga as two Short values, then ErrClass and ErrNum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ToolSameFamilyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 1 is ToolInMaga and index 2 is ToolsOutMaga; the error pair follows at 3 and 4.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can construct this object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Guards every read against a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ToolInMaga() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' ToolInMaga is read from slot 1 and converted to Short.
                Return CType(Me.results(1),Short)
            End Get
        End Property
        
        Public ReadOnly Property ToolsOutMaga() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' ToolsOutMaga is read from slot 2. Its position, not its name, decides which
                ' value is returned.
                Return CType(Me.results(2),Short)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at slot 4.
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ToolLoad, which carries no outputs beyond the status: Result, ErrClass
    ''' and ErrNum in three slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ToolLoadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three values at indexes 0 to 2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base stores the status; this class keeps only the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Throws before reading, so Result is never a default value left by a failed call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at index 1, right after Result, because there are no operation
                ' outputs.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at index 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ToolUnload, with the three-slot status layout shared by ToolLoad.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ToolUnloadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result, ErrClass and ErrNum, in that order.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can create the object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' A cancelled unload throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass comes from slot 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum comes from slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for PocketSearch, with four slots: Result, Pocket, ErrClass, ErrNum. With
    ''' one output, the error pair shifts to indexes 2 and 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PocketSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four positional values. A three-element array would break only the ErrNum read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes the status fields to the base unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Checks for failure or cancellation before each read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Pocket() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' Pocket is at index 1 as Short, unlike the tool search classes, where Pocket is
                ' at index 2.
                Return CType(Me.results(1),Short)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at index 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at index 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for PocketClosest, the widest layout here at seven slots. For example, {r,
    ''' d, p, h, v, c, n} yields Result = r, Direction = d, Pocket = p, HorizontalDistance = h,
    ''' VerticalDistance = v, ErrClass = c and ErrNum = n.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PocketClosestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Seven values. The four Short outputs occupy indexes 1 to 4, pushing the error pair to 5
        ''' and 6.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can construct this object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Each getter throws on a failed or cancelled call before indexing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Direction() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' Direction comes first among the outputs, at index 1.
                Return CType(Me.results(1),Short)
            End Get
        End Property
        
        Public ReadOnly Property Pocket() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' Pocket is at index 2 here, not index 1 as in PocketSearch and PocketNearest.
                Return CType(Me.results(2),Short)
            End Get
        End Property
        
        Public ReadOnly Property HorizontalDistance() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' HorizontalDistance is at index 3 and is narrowed to Short.
                Return CType(Me.results(3),Short)
            End Get
        End Property
        
        Public ReadOnly Property VerticalDistance() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' VerticalDistance is at index 4 and is also Short, so values beyond the signed
                ' 16-bit range overflow.
                Return CType(Me.results(4),Short)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at index 5.
                Return CType(Me.results(5),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at index 6. Any array shorter than seven elements fails here with
                ' IndexOutOfRangeException.
                Return CType(Me.results(6),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for PocketNearest, with the same four-slot layout as PocketSearch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PocketNearestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The order is Result, Pocket, ErrClass, ErrNum.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference without copying it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Pocket() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' Pocket is at slot 1.
                Return CType(Me.results(1),Short)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ToolLife, with five slots: Result, RemLife as a Double, ToolStatus as a
    ''' Short, then ErrClass and ErrNum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ToolLifeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' RemLife is the only floating-point slot among these classes; it sits at index 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can create the object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Checks for failure or cancellation before the read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property RemLife() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' Converts slot 1 to Double, so a boxed integer here widens without loss.
                Return CType(Me.results(1),Double)
            End Get
        End Property
        
        Public ReadOnly Property ToolStatus() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' ToolStatus comes from slot 2 as Short.
                Return CType(Me.results(2),Short)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at slot 4.
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for LoadTableFromFile, with only the three status slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadTableFromFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result, ErrClass and ErrNum at indexes 0, 1 and 2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes the error, cancellation flag and state to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' A failed load throws TargetInvocationException here, wrapping the original
                ' error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at index 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at index 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for MagConfigurePockets, with the three-slot status layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MagConfigurePocketsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three positional values.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can construct this object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Guards the read of slot 0.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at slot 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Cycle, with only Result, ErrClass and ErrNum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CycleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Indexes 0 to 2 hold Result, ErrClass and ErrNum.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array; the base keeps the status.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Throws on failure or cancellation.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at index 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at index 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for SyncroCycle, laid out like Cycle.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SyncroCycleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three positional values.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can create the object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Checked before every read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at slot 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Reset, with the three-slot status layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result, ErrClass and ErrNum, in that order.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes the status fields to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Throws before indexing if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at index 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at index 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Hold, with the three-slot status layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HoldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three positional values.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can construct this object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Guards the read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at slot 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for SetFeedManOver, with status values only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetFeedManOverCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result, ErrClass and ErrNum.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at index 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at index 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for SetFeedRateOver, with the same three slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetFeedRateOverCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three positional values.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can create the object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Checked before reading.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at slot 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for SetFeedRapidOver, with the three-slot status layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetFeedRapidOverCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result, ErrClass and ErrNum at indexes 0 to 2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes the status fields to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at index 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at index 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for SetSpeedRateOver, with status values only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetSpeedRateOverCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three positional values.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can construct this object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Guards the read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at slot 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for SetManMovDirection, the last of the three-slot status classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetManMovDirectionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result, ErrClass and ErrNum, in that order.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array and hands the rest to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                ' Throws on failure or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass is at index 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at index 2, the final slot.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
End Namespace
