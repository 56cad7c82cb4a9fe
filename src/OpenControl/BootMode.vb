' Defines XML-serializable data classes in the urn:OPENcontrol namespace: BootMode, GetHWKey and
' ReadVarWord, plus classes with an R suffix that carry a retval word alongside ErrClass and
' ErrNum numbers. Each public property reads and writes its own private backing field. Every
' setter stores the new value first and then raises PropertyChanged with the property's name, so a
' handler that reads the property sees the updated value. XmlElement and XmlArray Order values fix
' the sequence in which XmlSerializer writes and expects child elements. The classes share no
' state, and nothing needs to be called in a particular order beyond setting properties before
' serializing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenControl
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class BootShutDownR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for retval. UShort limits it to 0 through 65535, and it is 0 on a new
        ''' instance until something assigns it.
        ''' </summary>
        Private retvalField As UShort
        
        ''' <summary>
        ''' ErrClass and ErrNum are UInteger, so each ranges from 0 through 4294967295, and both
        ''' start at 0.
        ''' </summary>
        Private errClassField As UInteger
        
        Private errNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set
                ' The field is written before the event is raised, so a PropertyChanged handler
                ' that reads retval gets the new value. There is no equality check, so assigning
                ' the value already held still raises the event.
                Me.retvalField = value
                ' The string must match the property name exactly, because INotifyPropertyChanged
                ' listeners identify the changed property by this text; renaming the property
                ' without changing the string would silently break notifications.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set
                ' Same store-then-notify sequence as retval. Order 1 places ErrClass directly
                ' after retval in the serialized element.
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                ' ErrNum is the last element here (Order 2), so it is written after ErrClass.
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        ''' <summary>
        ''' The single event through which every setter in this class reports changes; it exists to
        ''' satisfy INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent needs no null check; with no handlers attached it does
            ' nothing, so setters work the same whether or not anyone is listening.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class BootMode
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for Mode, the only data member of BootMode, so BootMode serializes as a
        ''' single Mode child element.
        ''' </summary>
        Private modeField As UShort
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Mode() As UShort
            Get
                Return Me.modeField
            End Get
            Set
                ' With Option Strict Off, a caller may assign an Integer to Mode. The conversion
                ' to UShort is checked at the call site, so assigning 70000 throws
                ' OverflowException before this setter body runs, and neither the field nor the
                ' event is affected.
                Me.modeField = value
                Me.RaisePropertyChanged("Mode")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class BootModeR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' BootModeR has the same three members as BootShutDownR, in the same Order 0, 1, 2, so
        ''' both produce structurally identical XML apart from the element name.
        ''' </summary>
        Private retvalField As UShort
        
        Private errClassField As UInteger
        
        Private errNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                ' Stores ErrNum and notifies, matching the pattern of every other setter in this
                ' file.
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class GetHWKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' GetHWKey declares no data members, so it serializes as an empty element; the event
        ''' exists only to satisfy INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class GetHWKeyR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As UShort
        
        ''' <summary>
        ''' Array fields hold a reference, not a copy. The setter keeps the caller's array, so later
        ''' changes to that array's bytes alter HwKey without raising PropertyChanged.
        ''' </summary>
        Private hwKeyField() As Byte
        
        Private securLevelField() As Byte
        
        ''' <summary>
        ''' Release is the only string member in this file; the default is Nothing until assigned.
        ''' </summary>
        Private releaseField As String
        
        Private errClassField As UInteger
        
        Private errNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=1)>  _
        Public Property HwKey() As Byte()
            Get
                ' Returns the stored array itself, so callers that modify the returned bytes
                ' modify this object's state directly.
                Return Me.hwKeyField
            End Get
            Set
                ' DataType base64Binary writes the bytes as base64 text; for example, bytes {1, 2,
                ' 3} become AQID. IsNullable true means a Nothing value is written as an element
                ' marked xsi:nil="true" rather than left out.
                Me.hwKeyField = value
                Me.RaisePropertyChanged("HwKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
        Public Property SecurLevel() As Byte()
            Get
                Return Me.securLevelField
            End Get
            Set
                ' SecurLevel uses the same base64 encoding and nil handling as HwKey. It is
                ' written third (Order 2), between HwKey and Release.
                Me.securLevelField = value
                Me.RaisePropertyChanged("SecurLevel")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Release() As String
            Get
                Return Me.releaseField
            End Get
            Set
                ' IsNullable true on Release writes Nothing as an xsi:nil element, so the element
                ' is always present in the output.
                Me.releaseField = value
                Me.RaisePropertyChanged("Release")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set
                ' Here ErrClass is Order 4, the fifth element after Release, whereas in the
                ' three-member classes it is Order 1. Position depends on each class's own Order
                ' values, not on the property name.
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                ' ErrNum closes the GetHWKeyR sequence at Order 5.
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class ReadVarWord
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The four UShort members of ReadVarWord serialize in the order Code, Process, Index,
        ''' NumVar (Order 0 through 3). Because XmlSerializer requires Order on every member once
        ''' any member uses it, a property added to this class without an Order value makes building
        ''' the serializer fail.
        ''' </summary>
        Private codeField As UShort
        
        Private processField As UShort
        
        Private indexField As UShort
        
        Private numVarField As UShort
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Code() As UShort
            Get
                Return Me.codeField
            End Get
            Set
                ' Like all setters here, this assignment raises PropertyChanged even when the new
                ' value equals the old one.
                Me.codeField = value
                Me.RaisePropertyChanged("Code")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Process() As UShort
            Get
                Return Me.processField
            End Get
            Set
                Me.processField = value
                Me.RaisePropertyChanged("Process")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Index() As UShort
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
                Me.RaisePropertyChanged("Index")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property NumVar() As UShort
            Get
                Return Me.numVarField
            End Get
            Set
                ' NumVar is a plain UShort stored as given; nothing in this class relates it to
                ' the length of any array.
                Me.numVarField = value
                Me.RaisePropertyChanged("NumVar")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class ReadVarWordR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As UShort
        
        ''' <summary>
        ''' Holds the array serialized as the Value element; it is Nothing on a new instance.
        ''' </summary>
        Private valueField() As UShort
        
        Private errClassField As UInteger
        
        Private errNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Value() As UShort()
            Get
                ' Returns the stored array reference, not a copy.
                Return Me.valueField
            End Get
            Set
                ' With XmlArray and XmlArrayItem("item"), the values {5, 7} serialize as
                ' <Value><item>5</item><item>7</item></Value>, and Nothing produces a Value
                ' element marked xsi:nil. Item IsNullable false has no effect on UShort entries,
                ' since they can never be Nothing.
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set
                ' ErrClass follows Value at Order 2, so any array content appears before the error
                ' numbers.
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ErrNum() As UInteger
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
            ' Same event-raising helper as the other classes; each class keeps its own event and
            ' helper, so a handler registered on one instance never receives changes from another.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
