' Defines XML-serializable data classes for messages in the urn:OPENcontrol namespace:
' parameter-free request shapes (GetCodeNumber, GetOptions, GetDateTime), GetAxesInfo3 with two
' UShort inputs, and classes ending in R that carry a retval, payload fields and ErrClass/ErrNum.
' XmlSerializer maps each public property to a child element, and the Order values fix element
' order both when writing and when reading. Every property setter stores the value and then raises
' PropertyChanged with the property's own name, so bound UI or other listeners see each
' deserialized or assigned value. The classes share no state, and no call order is needed beyond
' creating an instance. Option Strict Off permits implicit narrowing conversions and late binding
' in this file.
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
    Partial Public Class GetAxesInfo3
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for AxisId. As a UShort it holds 0 to 65535, and it stays 0 until set.
        ''' </summary>
        Private axisIdField As UShort
        
        ''' <summary>
        ''' Backing store for AxesNum, serialized after AxisId because of its Order of 1.
        ''' </summary>
        Private axesNumField As UShort
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property AxisId() As UShort
            Get
                ' Returns the stored value directly. Reading never raises an event.
                Return Me.axisIdField
            End Get
            Set
                Me.axisIdField = value
                ' The event is raised after the assignment, so a handler that reads AxisId sees
                ' the new value. It is raised even when the value is unchanged, because no
                ' equality check is made.
                Me.RaisePropertyChanged("AxisId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property AxesNum() As UShort
            Get
                Return Me.axesNumField
            End Get
            Set
                Me.axesNumField = value
                Me.RaisePropertyChanged("AxesNum")
            End Set
        End Property
        
        ''' <summary>
        ''' The event fires only from RaisePropertyChanged. With no subscribers, RaiseEvent does
        ''' nothing, so setters work without listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in must match the property's name exactly, or binding code listening for
        ''' that name will miss the change. The method is Protected, so only this class and
        ''' subclasses can raise the event.
        ''' </summary>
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
    Partial Public Class GetAxesInfo3R
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The Order of 0 on retval makes it the first element in the serialized XML, ahead of
        ''' AxesNum and the lists.
        ''' </summary>
        Private retvalField As UShort
        
        Private axesNumField As UShort
        
        ''' <summary>
        ''' Serialized as a wrapper element with one "item" child per entry. For example, {3, 7}
        ''' becomes
        ''' &lt;AxOwnerList&gt;&lt;item&gt;3&lt;/item&gt;&lt;item&gt;7&lt;/item&gt;&lt;/AxOwnerList&gt;.
        ''' Because IsNullable is true on the array, Nothing is written as an element marked xsi:nil
        ''' rather than being omitted.
        ''' </summary>
        Private axOwnerListField() As UShort
        
        ''' <summary>
        ''' Unlike the UShort lists, this byte array is written as a single base64Binary element
        ''' rather than as item elements. For example, bytes {1, 2, 3} serialize as "AQID".
        ''' </summary>
        Private axNameListField() As Byte
        
        ''' <summary>
        ''' Uses the same item-wrapped array format as AxOwnerList. Nothing in this class ties its
        ''' length to AxesNum or to the other lists.
        ''' </summary>
        Private axTypeField() As UShort
        
        ''' <summary>
        ''' Serialized at Order 5, between AxType and ErrClass.
        ''' </summary>
        Private axInterfaceField() As UShort
        
        ''' <summary>
        ''' ErrClass and ErrNum are UInteger, so each holds 0 to 4294967295. They come last in the
        ''' element order.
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
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property AxesNum() As UShort
            Get
                Return Me.axesNumField
            End Get
            Set
                Me.axesNumField = value
                Me.RaisePropertyChanged("AxesNum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=2),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property AxOwnerList() As UShort()
            Get
                ' Returns the stored array reference. Changing elements through it alters this
                ' object's data without raising PropertyChanged.
                Return Me.axOwnerListField
            End Get
            Set
                ' Only the array reference is stored, so the caller and this object share the same
                ' array, and the event reports replacement of the array, not edits to its
                ' contents.
                Me.axOwnerListField = value
                Me.RaisePropertyChanged("AxOwnerList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=3)>  _
        Public Property AxNameList() As Byte()
            Get
                Return Me.axNameListField
            End Get
            Set
                ' Assigning Nothing is accepted, and because IsNullable is true, Nothing
                ' serializes as a nil element.
                Me.axNameListField = value
                Me.RaisePropertyChanged("AxNameList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=4),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property AxType() As UShort()
            Get
                Return Me.axTypeField
            End Get
            Set
                Me.axTypeField = value
                ' Raised with "AxType", matching the property name so listeners that filter by
                ' name receive it.
                Me.RaisePropertyChanged("AxType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=5),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property AxInterface() As UShort()
            Get
                Return Me.axInterfaceField
            End Get
            Set
                Me.axInterfaceField = value
                ' The name string is the only link between this setter and the listeners, so
                ' renaming the property also requires changing this literal.
                Me.RaisePropertyChanged("AxInterface")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        ''' <summary>
        ''' This class declares its own event and raiser rather than sharing them, since each class
        ''' here inherits directly from Object.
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
    Partial Public Class GetCodeNumber
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' GetCodeNumber has no properties, so it serializes to an empty element, and this event
        ''' and its raiser are never triggered by this class's own code.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept so that property members added in another part of this Partial class can raise
        ''' change notifications in the same way.
        ''' </summary>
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
    Partial Public Class GetCodeNumberR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As UShort
        
        ''' <summary>
        ''' Strings default to Nothing. With IsNullable true, an unset CodeNumber is written as an
        ''' xsi:nil element instead of being left out.
        ''' </summary>
        Private codeNumberField As String
        
        Private swVersionField As String
        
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CodeNumber() As String
            Get
                Return Me.codeNumberField
            End Get
            Set
                ' Stores the string reference as given, with no trimming, length check or
                ' validation of its format.
                Me.codeNumberField = value
                Me.RaisePropertyChanged("CodeNumber")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property SwVersion() As String
            Get
                Return Me.swVersionField
            End Get
            Set
                Me.swVersionField = value
                ' Raised after SwVersion changes. GetOptionsR has a property with the same name,
                ' but the two classes are independent.
                Me.RaisePropertyChanged("SwVersion")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class GetOptions
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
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
    Partial Public Class GetOptionsR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As UShort
        
        ''' <summary>
        ''' The Option property is bracketed in its declaration because Option is a Visual Basic
        ''' keyword, but the serialized element name and the event name are plain "Option".
        ''' </summary>
        Private optionField() As Byte
        
        ''' <summary>
        ''' Like Option, SecurLevel is a byte array sent as one base64Binary element. Nothing links
        ''' its length to that of Option.
        ''' </summary>
        Private securLevelField() As Byte
        
        Private swVersionField As String
        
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
        Public Property [Option]() As Byte()
            Get
                Return Me.optionField
            End Get
            Set
                Me.optionField = value
                ' The string "Option" matches the property name without brackets, which is the
                ' name that binding listeners receive.
                Me.RaisePropertyChanged("Option")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
        Public Property SecurLevel() As Byte()
            Get
                Return Me.securLevelField
            End Get
            Set
                Me.securLevelField = value
                Me.RaisePropertyChanged("SecurLevel")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property SwVersion() As String
            Get
                Return Me.swVersionField
            End Get
            Set
                Me.swVersionField = value
                ' In GetOptionsR, SwVersion is at Order 3 after the two byte arrays, whereas in
                ' GetCodeNumberR it is at Order 2. Each class's own Order values decide its
                ' layout.
                Me.RaisePropertyChanged("SwVersion")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately for GetOptionsR, so subscribing to one instance's event has no
        ''' effect on other instances or other classes.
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
    Partial Public Class GetDateTime
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' GetDateTime, like GetCodeNumber and GetOptions, has no properties, so an instance
        ''' serializes as an empty element in the urn:OPENcontrol namespace.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on each call, with the sender set to this
            ' instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
