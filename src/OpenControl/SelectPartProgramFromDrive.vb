' Defines XML-serializable data classes in the urn:OPENcontrol namespace, grouped by name into
' pairs. In each pair, one class holds values such as ProcNum, PPName or AxesNum, and a companion
' whose name adds R holds retval, ErrClass, ErrNum and any result fields. Each class keeps its
' data in private fields exposed through properties, and every setter writes the field and then
' raises PropertyChanged with the property's name. XmlSerializer reads and writes these properties
' as child elements in the sequence set by their Order values, so the element order is fixed by
' those numbers rather than by declaration position. The classes share no state, and each instance
' carries only its own fields.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenControl
    
    ''' <summary>
    ''' These attributes give XmlSerializer an anonymous schema type in the urn:OPENcontrol
    ''' namespace, so the properties serialize as namespace-qualified child elements of whatever
    ''' element holds the object. SerializableAttribute also permits runtime serialization, and
    ''' DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class SelectPartProgramFromDrive
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ProcNum is an unsigned 16-bit value, so only 0 to 65535 can be stored. A fresh instance,
        ''' or incoming XML that lacks the element, leaves it at 0.
        ''' </summary>
        Private procNumField As System.UInt16
        
        ''' <summary>
        ''' This starts as Nothing. Because PPName is marked IsNullable, a Nothing value is written
        ''' as an empty PPName element with xsi:nil="true" rather than being left out.
        ''' </summary>
        Private pPNameField As String
        
        ''' <summary>
        ''' Once any member uses Order, XmlSerializer requires Order on every serialized member, so
        ''' a new property here needs its own Order value. ProcNum at 0 is written before PPName at
        ''' 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ProcNum() As System.UInt16
            Get
                Return Me.procNumField
            End Get
            Set
                Me.procNumField = value
                ' The setter does no comparison, so this fires after the store on every
                ' assignment, even when the new value equals the old one. The string must match
                ' the property name, or binding listeners will not react.
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property
        
        ''' <summary>
        ''' Deserializing an element marked xsi:nil sets PPName back to Nothing, so code reading it
        ''' must allow for Nothing as well as for an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property PPName() As String
            Get
                Return Me.pPNameField
            End Get
            Set
                Me.pPNameField = value
                Me.RaisePropertyChanged("PPName")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the INotifyPropertyChanged event that bindings subscribe to. While XmlSerializer
        ''' fills a new instance, no handler is attached yet, so the raises in the setters do
        ''' nothing then.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so this can be called on any
        ''' instance. Because it is Protected, derived classes can signal their own properties
        ''' through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class carries retval, ErrClass and ErrNum at Order 0, 1 and 2. None of them is
    ''' nullable, so all three are always written, with 0 for any value that was never set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class SelectPartProgramFromDriveR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' retval is unsigned 16-bit and spans 0 to 65535, while ErrClass and ErrNum below are
        ''' 32-bit and span 0 to 4294967295. A value outside these ranges in incoming XML makes
        ''' deserialization fail.
        ''' </summary>
        Private retvalField As System.UInt16
        
        Private errClassField As System.UInt32
        
        Private errNumField As System.UInt32
        
        ''' <summary>
        ''' The element name follows the property name exactly, including its lowercase spelling.
        ''' Renaming retval would therefore change the element the serializer reads and writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As System.UInt16
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ErrClass() As System.UInt32
            Get
                Return Me.errClassField
            End Get
            Set
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ErrNum() As System.UInt32
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class carries only ProcNum. GetPartProgramLines has the same shape, but the two remain
    ''' distinct types and cannot be used in place of each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class GetActivePartProgram
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private procNumField As System.UInt16
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ProcNum() As System.UInt16
            Get
                Return Me.procNumField
            End Get
            Set
                Me.procNumField = value
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The six elements, numbered 0 to 5, are retval, Level, Main, Sub, ErrClass and ErrNum. The
    ''' two strings sit between the numeric fields, so an inserted member needs an Order value that
    ''' keeps the intended sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class GetActivePartProgramR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As System.UInt16
        
        Private levelField As System.UInt16
        
        ''' <summary>
        ''' Main and Sub both start as Nothing. As nullable elements, they are written with
        ''' xsi:nil="true" when unset, so a reader finds the element present but without content.
        ''' </summary>
        Private mainField As String
        
        Private subField As String
        
        Private errClassField As System.UInt32
        
        Private errNumField As System.UInt32
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As System.UInt16
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        ''' <summary>
        ''' Level is a UInt16 and is always written, so a 0 in the output can mean either an
        ''' assigned 0 or a value that was never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Level() As System.UInt16
            Get
                Return Me.levelField
            End Get
            Set
                Me.levelField = value
                Me.RaisePropertyChanged("Level")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Main() As String
            Get
                Return Me.mainField
            End Get
            Set
                Me.mainField = value
                Me.RaisePropertyChanged("Main")
            End Set
        End Property
        
        ''' <summary>
        ''' Sub is a Visual Basic keyword, so the property name is bracketed. The brackets are not
        ''' part of the name, and the element is written as Sub.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property [Sub]() As String
            Get
                Return Me.subField
            End Get
            Set
                Me.subField = value
                ' The event text is the plain name Sub without brackets, which matches the
                ' property name that bindings look up.
                Me.RaisePropertyChanged("Sub")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property ErrClass() As System.UInt32
            Get
                Return Me.errClassField
            End Get
            Set
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property ErrNum() As System.UInt32
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class carries only ProcNum, as a single element at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class GetPartProgramLines
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private procNumField As System.UInt16
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ProcNum() As System.UInt16
            Get
                Return Me.procNumField
            End Get
            Set
                Me.procNumField = value
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The lines are held in eight separate properties rather than a collection, so one instance
    ''' carries at most eight. They occupy Order 1 to 8, between retval at 0 and ErrClass and ErrNum
    ''' at 9 and 10.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class GetPartProgramLinesR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As System.UInt16
        
        ''' <summary>
        ''' Each of the eight line fields starts as Nothing. Any line left unset still appears in
        ''' the XML as a nil element, so the output always contains all eight PPLine elements.
        ''' </summary>
        Private pPLine1Field As String
        
        Private pPLine2Field As String
        
        Private pPLine3Field As String
        
        Private pPLine4Field As String
        
        Private pPLine5Field As String
        
        Private pPLine6Field As String
        
        Private pPLine7Field As String
        
        Private pPLine8Field As String
        
        Private errClassField As System.UInt32
        
        Private errNumField As System.UInt32
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As System.UInt16
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, if only PPLine1 is set to a string, the output has retval, then PPLine1
        ''' with its text, then PPLine2 through PPLine8 as nil elements, then ErrClass and ErrNum.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property PPLine1() As String
            Get
                Return Me.pPLine1Field
            End Get
            Set
                Me.pPLine1Field = value
                Me.RaisePropertyChanged("PPLine1")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property PPLine2() As String
            Get
                Return Me.pPLine2Field
            End Get
            Set
                Me.pPLine2Field = value
                Me.RaisePropertyChanged("PPLine2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property PPLine3() As String
            Get
                Return Me.pPLine3Field
            End Get
            Set
                Me.pPLine3Field = value
                Me.RaisePropertyChanged("PPLine3")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property PPLine4() As String
            Get
                Return Me.pPLine4Field
            End Get
            Set
                Me.pPLine4Field = value
                Me.RaisePropertyChanged("PPLine4")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property PPLine5() As String
            Get
                Return Me.pPLine5Field
            End Get
            Set
                Me.pPLine5Field = value
                Me.RaisePropertyChanged("PPLine5")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property PPLine6() As String
            Get
                Return Me.pPLine6Field
            End Get
            Set
                Me.pPLine6Field = value
                Me.RaisePropertyChanged("PPLine6")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property PPLine7() As String
            Get
                Return Me.pPLine7Field
            End Get
            Set
                Me.pPLine7Field = value
                Me.RaisePropertyChanged("PPLine7")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property PPLine8() As String
            Get
                Return Me.pPLine8Field
            End Get
            Set
                Me.pPLine8Field = value
                Me.RaisePropertyChanged("PPLine8")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property ErrClass() As System.UInt32
            Get
                Return Me.errClassField
            End Get
            Set
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property ErrNum() As System.UInt32
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raise method instead of sharing a base class. Any
        ''' change to how notification works must therefore be repeated in every class here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class holds two UInt16 values, ProcNum at Order 0 and AxesNum at Order 1. Both are
    ''' always written, so an unset AxesNum goes out as 0 rather than being left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class GetAxOriginNum
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private procNumField As System.UInt16
        
        Private axesNumField As System.UInt16
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ProcNum() As System.UInt16
            Get
                Return Me.procNumField
            End Get
            Set
                Me.procNumField = value
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property
        
        ''' <summary>
        ''' AxesNum has the same 0 to 65535 range as ProcNum. Incoming XML with a larger number
        ''' makes deserialization fail instead of being truncated.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property AxesNum() As System.UInt16
            Get
                Return Me.axesNumField
            End Get
            Set
                Me.axesNumField = value
                Me.RaisePropertyChanged("AxesNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The event passes Me as the sender, so a handler shared across several instances can tell
        ''' from the sender argument which object changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
