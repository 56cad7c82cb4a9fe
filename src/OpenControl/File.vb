' Defines the XML payloads for four request and reply pairs in the urn:OPENcontrol namespace:
' reading a file as text, writing and reading a file as bytes, and setting a security level with a
' password. Each class keeps its values in private fields behind properties. The XmlElement Order
' values on those properties fix the element sequence that XmlSerializer writes and expects. Every
' setter stores the new value first and then calls RaisePropertyChanged with the property's own
' name, so listeners read the updated value. In every reply class, retval is first and ErrClass
' then ErrNum are last.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Partial Public Class GetFile
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds Nothing until set. Because PathName is marked IsNullable, a Nothing value is
        ''' written as an element carrying xsi:nil="true" rather than being left out, so the
        ''' serialized request always contains a PathName element.
        ''' </summary>
        Private pathNameField As String

        ''' <summary>
        ''' UInteger keeps Size in the range 0 to 4294967295 and defaults to 0. Unlike PathName it
        ''' has no nil form, so an unset Size is still serialized, as 0.
        ''' </summary>
        Private sizeField As UInteger

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property PathName() As String
            Get
                Return Me.pathNameField
            End Get
            Set(value As String)
                Me.pathNameField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' because the setter makes no comparison before notifying.
                Me.RaisePropertyChanged("PathName")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Size() As UInteger
            Get
                Return Me.sizeField
            End Get
            Set(value As UInteger)
                Me.sizeField = value
                ' The literal passed here must match the property name exactly. A listener that
                ' compares PropertyName would stop seeing changes if Size were renamed and this
                ' string were left unchanged.
                Me.RaisePropertyChanged("Size")
            End Set
        End Property

        ''' <summary>
        ''' Implementing INotifyPropertyChanged lets data binding follow changes to PathName and
        ''' Size on a single instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub _
            RaisePropertyChanged(ByVal propertyName As String)
            ' Passing Me as the sender lets one handler attached to several messages tell which
            ' instance changed. RaiseEvent does nothing while no handler is attached, so the
            ' setters need no null check.
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Partial Public Class GetFileR
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The reply code is a UShort, 0 to 65535. At element Order 0 it is always the first
        ''' element of this reply.
        ''' </summary>
        Private retvalField As UShort

        Private sizeField As UInteger

        ''' <summary>
        ''' The file content is held as a string here, whereas GetBinaryFileR carries bytes as
        ''' base64. A Nothing value serializes as a nil Data element.
        ''' </summary>
        Private dataField As String

        ''' <summary>
        ''' ErrClass and ErrNum are plain UInteger elements at Order 3 and 4. Both are therefore
        ''' always present in the serialized XML and read 0 when a reply object is built without
        ''' setting them.
        ''' </summary>
        Private errClassField As UInteger

        Private errNumField As UInteger

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(value As UShort)
                Me.retvalField = value
                ' Both the property and its notification literal are the lowercase "retval", so
                ' handlers must compare against that exact spelling.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Size() As UInteger
            Get
                Return Me.sizeField
            End Get
            Set(value As UInteger)
                Me.sizeField = value
                Me.RaisePropertyChanged("Size")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)> _
        Public Property Data() As String
            Get
                Return Me.dataField
            End Get
            Set(value As String)
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        ''' <summary>
        ''' Each message class declares its own PropertyChanged event and helper rather than sharing
        ''' one. A subscription therefore reports changes only for the properties of the instance it
        ''' was attached to.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub _
            RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Partial Public Class PutBinaryFile
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The array is written as base64Binary text, where each group of up to 3 bytes becomes 4
        ''' characters with padding. For example, a 5-byte array becomes 8 characters.
        ''' </summary>
        Private dataField() As Byte

        Private pathNameField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=True, Order:=0)> _
        Public Property Data() As Byte()
            Get
                ' Returns the stored array reference itself, so changing its elements after
                ' reading alters the message without raising PropertyChanged.
                Return Me.dataField
            End Get
            Set(value As Byte())
                ' Stores the caller's array reference. Later in-place edits to that array show up
                ' in the message but raise no notification, since only assigning the property
                ' calls RaisePropertyChanged.
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property PathName() As String
            Get
                Return Me.pathNameField
            End Get
            Set(value As String)
                ' PathName sits at Order 1 here, after Data, whereas GetFile and GetBinaryFile put
                ' it at Order 0. Keep these positions when editing, because the XML element order
                ' follows them.
                Me.pathNameField = value
                Me.RaisePropertyChanged("PathName")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub _
            RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Partial Public Class PutBinaryFileR
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This reply carries no payload, only retval, ErrClass and ErrNum at Orders 0 to 2.
        ''' </summary>
        Private retvalField As UShort

        Private errClassField As UInteger

        Private errNumField As UInteger

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub _
            RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Partial Public Class GetBinaryFile
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The request has the same shape as GetFile: PathName at Order 0 and Size at Order 1. Only
        ''' the reply type differs, returning bytes rather than text.
        ''' </summary>
        Private pathNameField As String

        ''' <summary>
        ''' Size exists on this request, but GetBinaryFileR has no Size element, so the amount
        ''' actually returned is known only from the reply's Data array.
        ''' </summary>
        Private sizeField As UInteger

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property PathName() As String
            Get
                Return Me.pathNameField
            End Get
            Set(value As String)
                Me.pathNameField = value
                Me.RaisePropertyChanged("PathName")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Size() As UInteger
            Get
                Return Me.sizeField
            End Get
            Set(value As UInteger)
                Me.sizeField = value
                Me.RaisePropertyChanged("Size")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub _
            RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Partial Public Class GetBinaryFileR
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As UShort

        ''' <summary>
        ''' XmlSerializer fills this with bytes decoded from base64. An element marked xsi:nil
        ''' leaves it Nothing, so callers must check for Nothing before reading Length.
        ''' </summary>
        Private dataField() As Byte

        Private errClassField As UInteger

        Private errNumField As UInteger

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=True, Order:=1)> _
        Public Property Data() As Byte()
            Get
                Return Me.dataField
            End Get
            Set(value As Byte())
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub _
            RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Partial Public Class LogFSSetSecurityLevel
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The password is carried as ordinary element text. A Nothing value is sent as a nil
        ''' element rather than omitted.
        ''' </summary>
        Private passwordField As String

        ''' <summary>
        ''' SecurityLevel follows Password at Order 1 and, unlike Password, is not marked
        ''' IsNullable, so it is always written.
        ''' </summary>
        Private securityLevelField As SECURITYLEVEL

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set(value As String)
                Me.passwordField = value
                Me.RaisePropertyChanged("Password")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property SecurityLevel() As SECURITYLEVEL
            Get
                Return Me.securityLevelField
            End Get
            Set(value As SECURITYLEVEL)
                Me.securityLevelField = value
                Me.RaisePropertyChanged("SecurityLevel")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub _
            RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Partial Public Class LogFSSetSecurityLevelR
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As UShort

        ''' <summary>
        ''' This value is kept in its own field, separate from the request's SecurityLevel, so the
        ''' reply reports OldSecurityLevel at Order 1, between retval and the error codes.
        ''' </summary>
        Private oldSecurityLevelField As SECURITYLEVEL

        Private errClassField As UInteger

        Private errNumField As UInteger

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property OldSecurityLevel() As SECURITYLEVEL
            Get
                Return Me.oldSecurityLevelField
            End Get
            Set(value As SECURITYLEVEL)
                Me.oldSecurityLevelField = value
                Me.RaisePropertyChanged("OldSecurityLevel")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub _
            RaisePropertyChanged(ByVal propertyName As String)
            ' The helper is Protected, so other parts of this partial class or derived classes can
            ' raise the notification as well. They must pass the exact property name, as the
            ' setters do.
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
