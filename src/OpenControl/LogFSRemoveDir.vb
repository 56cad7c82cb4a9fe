' Defines XML-serializable data classes in the urn:OPENcontrol namespace for four file-system
' operations, each as a pair. One class holds the operation's inputs, and its R-suffixed partner
' holds a UInt16 retval and two UInt32 error codes, plus a UInt32 buffer in the GetInfo case.
' XmlSerializer reads and writes the public properties as child elements in the sequence set by
' each Order value, while the private fields hold the state. Every setter stores its value and
' then raises PropertyChanged with its own property name, so bound views refresh after any
' assignment, including the ones the serializer makes while deserializing. The classes share no
' state and need no call order.
Option Strict Off
Option Explicit On

Imports System.ComponentModel

Imports System.ServiceModel

Namespace OpenControl
''' <summary>
''' AnonymousType:=true maps the class to an unnamed schema type instead of a named complex type.
''' Its elements are qualified by urn:OPENcontrol, so XML in another namespace will not bind to
''' these properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:OPENcontrol")>  _
Public Class LogFSRemoveDir
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Holds Nothing until it is assigned or deserialized.
    ''' </summary>
    Private pathNameField As String

    ''' <summary>
    ''' IsNullable:=true writes Nothing as an empty element carrying xsi:nil="true" instead of
    ''' leaving the element out. Because one member uses Order, XmlSerializer requires every
    ''' serialized member of the class to carry an Order too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property PathName() As String
        Get
            Return Me.pathNameField
        End Get
        Set
            Me.pathNameField = value
            ' The event is raised after the store, so a handler that reads PathName sees the new
            ' value. It is raised even when the new value equals the old one.
            Me.RaisePropertyChanged("PathName")
        End Set
    End Property

    ''' <summary>
    ''' Listeners subscribe here. Each class declares its own event and helper, so notifications
    ''' never cross between instances or classes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected, so a derived class can notify for members it adds. RaiseEvent does nothing when
    ''' no handler is attached, and Me is passed as the sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Result partner of LogFSRemoveDir. All three fields are value types, so each reads 0 when its
''' element is missing from the input XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:OPENcontrol")>  _
Public Class LogFSRemoveDirR
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' UInt16, so only 0 through 65535 can be held. A larger number in the XML fails
    ''' deserialization instead of wrapping.
    ''' </summary>
    Private retvalField As System.UInt16

    Private errClassField As System.UInt32

    Private errNumField As System.UInt32

    ''' <summary>
    ''' The element name is taken from the property name, so it is the lowercase "retval". Renaming
    ''' the property changes the XML contract.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval() As System.UInt16
        Get
            Return Me.retvalField
        End Get
        Set
            Me.retvalField = value
            ' This literal must match the property name exactly, including the lowercase spelling,
            ' or bindings listening for "retval" will not refresh.
            Me.RaisePropertyChanged("retval")
        End Set
    End Property

    ''' <summary>
    ''' No IsNullable here, because a UInt32 cannot be Nothing. The element is always written, with
    ''' 0 when it was never set.
    ''' </summary>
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

    ''' <summary>
    ''' Order 2 makes ErrNum the last element, after retval and ErrClass.
    ''' </summary>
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
''' Carries a source and a destination path. Both are nullable elements, written in the order
''' PathName then NewPathName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:OPENcontrol")>  _
Public Class LogFSRename
    Implements System.ComponentModel.INotifyPropertyChanged

    Private pathNameField As String

    Private newPathNameField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property PathName() As String
        Get
            Return Me.pathNameField
        End Get
        Set
            Me.pathNameField = value
            Me.RaisePropertyChanged("PathName")
        End Set
    End Property

    ''' <summary>
    ''' Order 1 places NewPathName right after PathName. Input that has these two elements in the
    ''' reverse order does not bind as intended.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property NewPathName() As String
        Get
            Return Me.newPathNameField
        End Get
        Set
            Me.newPathNameField = value
            Me.RaisePropertyChanged("NewPathName")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same shape and element order as LogFSRemoveDirR. Only the class name differs, so a reply typed
''' for one operation is not interchangeable with another in code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:OPENcontrol")>  _
Public Class LogFSRenameR
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Defaults to 0, the same as the other value-type fields in this class.
    ''' </summary>
    Private retvalField As System.UInt16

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
''' Extends the LogFSRename shape with a Boolean third element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:OPENcontrol")>  _
Public Class LogFSCopyFile
    Implements System.ComponentModel.INotifyPropertyChanged

    Private pathNameField As String

    Private newPathNameField As String

    ''' <summary>
    ''' Defaults to False, so input XML without a FailIfExists element yields False.
    ''' </summary>
    Private failIfExistsField As Boolean

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property PathName() As String
        Get
            Return Me.pathNameField
        End Get
        Set
            Me.pathNameField = value
            Me.RaisePropertyChanged("PathName")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property NewPathName() As String
        Get
            Return Me.newPathNameField
        End Get
        Set
            Me.newPathNameField = value
            Me.RaisePropertyChanged("NewPathName")
        End Set
    End Property

    ''' <summary>
    ''' A Boolean is serialized as the text true or false. A value such as 1 or yes in the input is
    ''' rejected by the serializer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property FailIfExists() As Boolean
        Get
            Return Me.failIfExistsField
        End Get
        Set
            Me.failIfExistsField = value
            Me.RaisePropertyChanged("FailIfExists")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Result partner of LogFSCopyFile, laid out the same way as the other R classes in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:OPENcontrol")>  _
Public Class LogFSCopyFileR
    Implements System.ComponentModel.INotifyPropertyChanged

    Private retvalField As System.UInt16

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
''' Carries a path together with two numeric inputs, serialized in the order PathName, Selector,
''' ItemCounter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:OPENcontrol")>  _
Public Class LogFSGetInfo
    Implements System.ComponentModel.INotifyPropertyChanged

    Private pathNameField As String

    Private selectorField As System.UInt32

    ''' <summary>
    ''' UInt16, so an ItemCounter of 70000 in the XML fails to parse, while 65535 is accepted.
    ''' </summary>
    Private itemCounterField As System.UInt16

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property PathName() As String
        Get
            Return Me.pathNameField
        End Get
        Set
            Me.pathNameField = value
            Me.RaisePropertyChanged("PathName")
        End Set
    End Property

    ''' <summary>
    ''' Serialized as a plain decimal number. Unlike PathName it has no nil form, so it is always
    ''' written, with 0 when unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Selector() As System.UInt32
        Get
            Return Me.selectorField
        End Get
        Set
            Me.selectorField = value
            Me.RaisePropertyChanged("Selector")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ItemCounter() As System.UInt16
        Get
            Return Me.itemCounterField
        End Get
        Set
            Me.itemCounterField = value
            Me.RaisePropertyChanged("ItemCounter")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unlike the other result classes, it places Buffer between retval and the error codes. That
''' shifts ErrClass to Order 2 and ErrNum to Order 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:OPENcontrol")>  _
Public Class LogFSGetInfoR
    Implements System.ComponentModel.INotifyPropertyChanged

    Private retvalField As System.UInt16

    ''' <summary>
    ''' Holds an array reference that stays Nothing until it is assigned or read from XML.
    ''' </summary>
    Private bufferField() As UInt32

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
    ''' XmlArray wraps the entries in one Buffer element with an item child per value. For example,
    ''' {7, 9} becomes
    ''' &lt;Buffer&gt;&lt;item&gt;7&lt;/item&gt;&lt;item&gt;9&lt;/item&gt;&lt;/Buffer&gt;. A Nothing
    ''' array is written as a Buffer element carrying xsi:nil, and an empty array as an empty Buffer
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property Buffer() As UInt32()
        Get
            Return Me.bufferField
        End Get
        Set
            ' Only replacing the whole array raises the event. Changing an element inside the
            ' existing array sends no notification.
            Me.bufferField = value
            Me.RaisePropertyChanged("Buffer")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrClass() As System.UInt32
        Get
            Return Me.errClassField
        End Get
        Set
            Me.errClassField = value
            Me.RaisePropertyChanged("ErrClass")
        End Set
    End Property

    ''' <summary>
    ''' Order 3 makes ErrNum the last element of this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
        ' Creates a new PropertyChangedEventArgs on every call, so each notification carries only
        ' the single property name passed in.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
