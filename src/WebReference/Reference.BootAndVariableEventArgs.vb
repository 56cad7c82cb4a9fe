' Defines two XML-serializable table records and a set of completion arguments for asynchronous
' service calls. XmlSerializer maps each table property to an element named after it, in
' declaration order, using the type names and namespace from the class attributes. Each completion
' class gets the finished call's outputs as one Object array in a fixed slot order, together with
' the error, the cancel flag and the caller's state. Every output property first calls
' RaiseExceptionIfNecessary and only then casts its own slot, so a failed or cancelled call throws
' instead of returning values. Option Strict Off lets those casts from Object convert at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", TypeName:="OFFSET-TABLE-II")>  _
    Partial Public Class OFFSETTABLEII
        
        ''' <summary>
        ''' Backing array for LenVal. It is kept exactly as assigned, so Nothing stays Nothing and
        ''' is serialized as a nil wrapper element, not as an empty one.
        ''' </summary>
        Private lenValField() As OFFSETVALII
        
        ''' <summary>
        ''' Backing array for DiaVal. It is independent of lenValField, and nothing here keeps the
        ''' two arrays the same length.
        ''' </summary>
        Private diaValField() As OFFSETVALII
        
        ''' <summary>
        ''' A value-type field defaults to 0, so if a document leaves out the Orient element,
        ''' deserialization leaves 0 here.
        ''' </summary>
        Private orientField As UShort
        
        ''' <summary>
        ''' ExternType and ExternInd are separate UShort values. The class never checks one against
        ''' the other.
        ''' </summary>
        Private externTypeField As UShort
        
        Private externIndField As UShort
        
        ''' <summary>
        ''' Unlike the scalar fields, a missing Duser array stays Nothing after deserialization
        ''' rather than becoming an empty array.
        ''' </summary>
        Private duserField() As Double
        
        ''' <summary>
        ''' Signed 16-bit entries, range -32768 to 32767, unlike the unsigned entries of descrField.
        ''' </summary>
        Private suserField() As Short
        
        ''' <summary>
        ''' Unsigned 16-bit entries, range 0 to 65535.
        ''' </summary>
        Private descrField() As UShort
        
        ''' <summary>
        ''' IsNullable on the array writes a Nothing array as a wrapper element marked xsi:nil. The
        ''' item attribute names each entry element "item" and gives entries no nil marker.
        ''' XmlSerializer writes elements in the order the properties are declared, so moving this
        ''' property changes the element order in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property LenVal() As OFFSETVALII()
            Get
                ' Returns the stored array itself, not a copy, so a caller that changes its
                ' elements changes this record.
                Return Me.lenValField
            End Get
            Set
                ' Stores the caller's array reference with no length or content check. Later
                ' changes the caller makes to that array show up here.
                Me.lenValField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mapped like LenVal: a nil-capable wrapper element with "item" children. Its length is
        ''' not tied to LenVal's.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property DiaVal() As OFFSETVALII()
            Get
                ' Returns the same array instance each time.
                Return Me.diaValField
            End Get
            Set
                Me.diaValField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No XML attribute, so this maps to an element named Orient in the class namespace. Any
        ''' UShort value from 0 to 65535 round-trips unchanged.
        ''' </summary>
        Public Property Orient() As UShort
            Get
                Return Me.orientField
            End Get
            Set
                ' Assignment does no range or meaning check; the UShort type is the only limit.
                Me.orientField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain UShort element named ExternType. Its value is stored and returned without
        ''' interpretation.
        ''' </summary>
        Public Property ExternType() As UShort
            Get
                Return Me.externTypeField
            End Get
            Set
                Me.externTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain UShort element named ExternInd. Because it follows ExternType in declaration
        ''' order, it is also written after it.
        ''' </summary>
        Public Property ExternInd() As UShort
            Get
                Return Me.externIndField
            End Get
            Set
                Me.externIndField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double entries are written as "item" children of a Duser wrapper. A Nothing array
        ''' becomes a nil wrapper, while an empty array becomes a wrapper with no children; after
        ''' reading, these come back as Nothing and an empty array respectively.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Duser() As Double()
            Get
                Return Me.duserField
            End Get
            Set
                ' Keeps the reference, so replacing the array swaps the whole list and does not
                ' merge with the old entries.
                Me.duserField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper and "item" mapping as Duser, with Short entries. A value outside the Short
        ''' range in incoming XML makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Suser() As Short()
            Get
                Return Me.suserField
            End Get
            Set
                Me.suserField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper and "item" mapping, with UShort entries. A negative number in incoming XML
        ''' makes deserialization fail because the type is unsigned.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Descr() As UShort()
            Get
                Return Me.descrField
            End Get
            Set
                Me.descrField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", TypeName:="TOOL-TABLE-II")>  _
    Partial Public Class TOOLTABLEII
        
        ''' <summary>
        ''' Backing string for ToolName. Nothing and an empty string stay distinct through
        ''' serialization.
        ''' </summary>
        Private toolNameField As String
        
        ''' <summary>
        ''' UShort status value, stored as given.
        ''' </summary>
        Private statusField As UShort
        
        Private lifeTypeField As UShort
        
        ''' <summary>
        ''' MaxLife and RemLife are stored independently; nothing here keeps RemLife at or below
        ''' MaxLife or above zero.
        ''' </summary>
        Private maxLifeField As Double
        
        Private remLifeField As Double
        
        ''' <summary>
        ''' Stored as given, with no range check beyond the UShort type.
        ''' </summary>
        Private offsNumField As UShort
        
        Private externTypeField As UShort
        
        Private externIndField As UShort
        
        ''' <summary>
        ''' Duser, Suser and Descr use the same types and XML mapping as the matching members of
        ''' OFFSETTABLEII.
        ''' </summary>
        Private duserField() As Double
        
        Private suserField() As Short
        
        Private descrField() As UShort
        
        ''' <summary>
        ''' With IsNullable, a Nothing name is written as a ToolName element marked xsi:nil. Reading
        ''' that element back gives Nothing, while an element with no text gives an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ToolName() As String
            Get
                Return Me.toolNameField
            End Get
            Set
                ' Stores the string with no length or character check.
                Me.toolNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unrestricted UShort: every value from 0 to 65535 is accepted and round-trips.
        ''' </summary>
        Public Property Status() As UShort
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element named LifeType. It does not change how MaxLife or RemLife are stored or read.
        ''' </summary>
        Public Property LifeType() As UShort
            Get
                Return Me.lifeTypeField
            End Get
            Set
                Me.lifeTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double element, so non-finite values such as NaN or Infinity can also be stored. No
        ''' bound is applied.
        ''' </summary>
        Public Property MaxLife() As Double
            Get
                Return Me.maxLifeField
            End Get
            Set
                Me.maxLifeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written separately from MaxLife. Setting one never adjusts the other.
        ''' </summary>
        Public Property RemLife() As Double
            Get
                Return Me.remLifeField
            End Get
            Set
                Me.remLifeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element named OffsNum, stored and returned unchanged.
        ''' </summary>
        Public Property OffsNum() As UShort
            Get
                Return Me.offsNumField
            End Get
            Set
                Me.offsNumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same plain UShort mapping as ExternType in OFFSETTABLEII.
        ''' </summary>
        Public Property ExternType() As UShort
            Get
                Return Me.externTypeField
            End Get
            Set
                Me.externTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written after ExternType because XmlSerializer follows declaration order.
        ''' </summary>
        Public Property ExternInd() As UShort
            Get
                Return Me.externIndField
            End Get
            Set
                Me.externIndField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nil-capable wrapper with "item" children, as in OFFSETTABLEII. Both classes therefore
        ''' produce the same XML shape for their Duser arrays.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Duser() As Double()
            Get
                Return Me.duserField
            End Get
            Set
                Me.duserField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short entries in a nil-capable wrapper. Out-of-range XML values make deserialization
        ''' fail.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Suser() As Short()
            Get
                Return Me.suserField
            End Get
            Set
                Me.suserField = value
            End Set
        End Property
        
        ''' <summary>
        ''' UShort entries in a nil-capable wrapper. The getter returns the stored array, not a
        ''' copy.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Descr() As UShort()
            Get
                Return Me.descrField
            End Get
            Set
                Me.descrField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BootPhaseEnquiryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Output slots of the finished call. Each property reads one fixed index: here Result 0,
        ''' Phase 1, ErrClass 2, ErrNum 3.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create it. The slot order that caller uses
        ''' must match the indices the properties read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the exception, the cancel flag and userState.
            ' RaiseExceptionIfNecessary checks the first two later.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference to the caller's array without copying it.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' RaiseExceptionIfNecessary throws InvalidOperationException if the call was cancelled, or
        ''' TargetInvocationException wrapping the stored error if there is one. Only a successful
        ''' call reaches the slot read.
        ''' </summary>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' CType converts the boxed slot at run time. A Nothing slot gives 0, a boxed
                ' Integer 70000 throws OverflowException, and a value that cannot be converted
                ' throws InvalidCastException.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Phase() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Phase comes before the error fields, which is why ErrClass and ErrNum sit at 2
                ' and 3 here.
                Return CType(Me.results(1),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' If the array has fewer than three items, this read throws
                ' IndexOutOfRangeException after the error check passes.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is the last slot, so this class needs an array of at least four items.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BootRebootCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Result 0, ErrClass 1, ErrNum 2. There is no payload slot.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results array passed here must follow the three-slot order that the properties below
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Same checks and conversion as every Result property. A cancelled reboot call
                ' throws here rather than returning 0.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' With no payload slot, ErrClass moves down to index 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2 is the last slot; a two-item array makes this read throw
                ' IndexOutOfRangeException.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BootShutDownCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same three-slot layout as BootRebootCompletedEventArgs: Result 0, ErrClass 1, ErrNum 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws before reading if the shutdown call failed or was cancelled.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Converted from the boxed slot at run time; a negative boxed number throws
                ' OverflowException because the target is unsigned.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2, the last of three.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BootModeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Result 0, ErrClass 1, ErrNum 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot converts to 0, so callers cannot tell a missing Result from a
                ' real 0.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Same slot 1 position used by every layout that has no payload.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads the final slot, index 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetHWKeyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Six slots: Result 0, HwKey 1, SecurLevel 2, Release 3, ErrClass 4, ErrNum 5.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The caller must supply all six slots in this order. A shorter array only fails when a
        ''' property reads a missing index.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read runs the error check again, so every property throws for a failed
                ' call, not just the first one read.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property HwKey() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Converting Object to Byte() returns the stored array instance, or Nothing for a
                ' Nothing slot. A slot holding another array type throws InvalidCastException.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
        
        Public ReadOnly Property SecurLevel() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 2 is a second byte array, separate from HwKey, returned as the same
                ' instance on every read.
                Return CType(Me.results(2),Byte())
            End Get
        End Property
        
        Public ReadOnly Property Release() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 3 is converted to String at run time. A Nothing slot gives Nothing, not an
                ' empty string.
                Return CType(Me.results(3),String)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrClass sits at index 4 because the three payload slots come before it.
                Return CType(Me.results(4),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' ErrNum is at index 5, the last of six slots.
                Return CType(Me.results(5),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadVarWordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots: Result 0, Value 1, ErrClass 2, ErrNum 3.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Same error check and run-time UShort conversion as the other Result properties.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Value() As UShort()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored UShort array itself. A slot holding, for example, an Integer
                ' array throws InvalidCastException, because value-type arrays do not convert to
                ' one another.
                Return CType(Me.results(1),UShort())
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' The payload slot before it pushes ErrClass to index 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3 is the last slot in the four-slot layout.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadVarDoubleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots: Result 0, Value 1, ErrClass 2, ErrNum 3, the same layout as
        ''' ReadVarWordCompletedEventArgs with a Double payload.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws before reading if the call failed or was cancelled.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Value() As Double()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds only if slot 1 holds a Double array or Nothing. Repeated reads
                ' return the same array instance.
                Return CType(Me.results(1),Double())
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 3, the last slot.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class WriteVarWordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots with no payload: Result 0, ErrClass 1, ErrNum 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' A write returns only a status and error codes, so Result is the sole output
                ' beyond the error pair.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1, directly after Result.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2, the final slot.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class WriteVarWordBitCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Result 0, ErrClass 1, ErrNum 2, the same as WriteVarWordCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Run-time conversion of slot 0, after the cancel and error check.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class WriteVarDoubleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three-slot write layout: Result 0, ErrClass 1, ErrNum 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws instead of returning if the write call failed or was cancelled.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadVarTextCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots: Result 0, Text 1, ErrClass 2, ErrNum 3.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Same error check and conversion rules as every Result property.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Text() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is converted to String. A Nothing slot gives Nothing, so callers must
                ' check for it before using string members.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Text is the payload slot, which places ErrClass at index 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads the last slot, index 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class WriteVarTextCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: Result 0, ErrClass 1, ErrNum 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 after confirming the call neither failed nor was cancelled.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadNamedVarBoolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots: Result 0, Value 1, ErrClass 2, ErrNum 3.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Same error check and UShort conversion as the other Result properties.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Value() As Integer()
            Get
                Me.RaiseExceptionIfNecessary
                ' Value is typed as an Integer array, and no conversion to Boolean happens here;
                ' each entry is returned as stored in slot 1.
                Return CType(Me.results(1),Integer())
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadNamedVarByteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots: Result 0, Value 1, ErrClass 2, ErrNum 3.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 after the error check.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Value() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds only if slot 1 holds a Byte array or Nothing. The same
                ' instance is returned on each read.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadNamedVarShortCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with a Short array payload at index 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 after the error check.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Value() As Short()
            Get
                Me.RaiseExceptionIfNecessary
                ' Signed 16-bit entries; a UShort array in this slot throws InvalidCastException
                ' rather than converting.
                Return CType(Me.results(1),Short())
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadNamedVarWordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with a UShort array payload at index 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 after the error check.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Value() As UShort()
            Get
                Me.RaiseExceptionIfNecessary
                ' Unsigned 16-bit entries, returned as the stored array.
                Return CType(Me.results(1),UShort())
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadNamedVarLongCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with a Long array payload at index 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 after the error check.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Value() As Long()
            Get
                Me.RaiseExceptionIfNecessary
                ' Signed 64-bit entries; the cast requires slot 1 to hold a Long array or Nothing.
                Return CType(Me.results(1),Long())
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadNamedVarDwordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with a ULong array payload at index 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 after the error check.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Value() As ULong()
            Get
                Me.RaiseExceptionIfNecessary
                ' Value is typed as an unsigned 64-bit array; a signed Long array in this slot
                ' throws InvalidCastException.
                Return CType(Me.results(1),ULong())
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadNamedVarDoubleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, with a Double array payload at index 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 after the error check.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Value() As Double()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored Double array. Changes a caller makes to it are seen by later
                ' reads.
                Return CType(Me.results(1),Double())
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadNamedVarStringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots: Result 0, Value 1, ErrClass 2, ErrNum 3, with a single String payload rather
        ''' than an array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 after the error check.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property Value() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is converted to String at run time. A Nothing slot gives Nothing.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 3.
                Return CType(Me.results(3),UInteger)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class WriteNamedVarBoolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots with no payload: Result 0, ErrClass 1, ErrNum 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws if the write failed or was cancelled; otherwise slot 0 is converted, with
                ' a Nothing slot giving 0.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
        
        Public ReadOnly Property ErrClass() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1.
                Return CType(Me.results(1),UInteger)
            End Get
        End Property
        
        Public ReadOnly Property ErrNum() As UInteger
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2, the last of three.
                Return CType(Me.results(2),UInteger)
            End Get
        End Property
    End Class
End Namespace
