' Holds the XML message shapes for file operations addressed by a path name. Each request class
' carries a path, plus an attribute value or values where the operation needs them. Each matching
' reply class, suffixed R, carries retval, a result value where there is one, and the
' ErrClass/ErrNum pair. XmlSerializer turns each class into and out of an element in one shared
' namespace, writing child elements in the order fixed by each property's Order value. Every
' setter stores its own field and then calls that class's RaisePropertyChanged, so bound listeners
' see each change; fields are per instance and nothing is shared across classes.
Imports System.ServiceModel

Imports System.Xml

Namespace OpenControl


    ''' <summary>
    ''' Serializable also allows runtime serialization, and DebuggerStepThrough makes the debugger
    ''' step over these accessors. AnonymousType True maps the class to an inline type instead of a
    ''' named schema type, and its elements use the namespace given here.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSGetFileSizeR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds 0 until a setter or deserialization assigns it. As a UShort it covers 0 to 65535,
        ''' so a larger or negative number in the XML makes deserialization fail instead of
        ''' wrapping.
        ''' </summary>
        Private retvalField As UShort

        ''' <summary>
        ''' The UInteger range is 0 to 4294967295; a value outside it in the reply fails
        ''' deserialization instead of wrapping.
        ''' </summary>
        Private sizeField As UInteger

        ''' <summary>
        ''' Paired with ErrNum below. Both stay 0 unless the reply sets them, and here they are
        ''' treated only as plain numbers.
        ''' </summary>
        Private errClassField As UInteger

        Private errNumField As UInteger

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                ' The field is stored before the event fires, so a handler that reads retval back
                ' already sees the new value. The event is raised even when the value does not
                ' change, for example when 0 is set over 0.
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Size() As UInteger
            Get
                Return Me.sizeField
            End Get
            Set(ByVal value As UInteger)
                Me.sizeField = value
                ' This string must match the property name exactly, because binding code finds
                ' properties by it and the compiler does not check it.
                Me.RaisePropertyChanged("Size")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                ' XmlSerializer assigns through these setters when it builds a new instance, but
                ' that instance has no subscribers yet, so those assignments reach no handler.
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
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        ''' <summary>
        ''' VB creates a hidden PropertyChangedEvent field for this event, and RaisePropertyChanged
        ''' reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local means that a handler removed on another thread
            ' between the check and the call cannot turn the call into a null invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Parsed as Not (propertyChanged Is Nothing), so with no subscribers the setter only
            ' stores the value.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, with this instance as sender.
                ' An exception in a handler propagates out of the property setter after the field
                ' has already been updated.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSGetFileAttrib
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' IsNullable True means a Nothing path is written as an empty element marked xsi:nil
        ''' instead of being left out, and such an element reads back as Nothing.
        ''' </summary>
        Private pathNameField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property PathName() As String
            Get
                Return Me.pathNameField
            End Get
            Set(ByVal value As String)
                Me.pathNameField = value
                ' Uses the same store-then-notify order as the reply classes; an empty string is
                ' stored and reported like any other value.
                Me.RaisePropertyChanged("PathName")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class keeps its own copy of this helper, since none of them shares a base class
        ''' beyond Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSGetFileAttribR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Reply to the attribute query, with the same layout as the size reply and Attrib in place
        ''' of Size at Order 1.
        ''' </summary>
        Private retvalField As UShort

        ''' <summary>
        ''' The attribute word is carried as a raw UInteger, and no bit within it is interpreted
        ''' here.
        ''' </summary>
        Private attribField As UInteger

        Private errClassField As UInteger

        Private errNumField As UInteger

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Attrib() As UInteger
            Get
                Return Me.attribField
            End Get
            Set(ByVal value As UInteger)
                Me.attribField = value
                Me.RaisePropertyChanged("Attrib")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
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
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSSetFileAttrib
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Request that carries a path and the full attribute value to write; Order 0 and 1 place
        ''' PathName before Attrib in the XML.
        ''' </summary>
        Private pathNameField As String

        ''' <summary>
        ''' Defaults to 0 if never set. Because the property is a non-nullable value type, 0 is
        ''' still written as an element.
        ''' </summary>
        Private attribField As UInteger

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property PathName() As String
            Get
                Return Me.pathNameField
            End Get
            Set(ByVal value As String)
                Me.pathNameField = value
                Me.RaisePropertyChanged("PathName")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Attrib() As UInteger
            Get
                Return Me.attribField
            End Get
            Set(ByVal value As UInteger)
                ' Setting Attrib raises an event named Attrib, separate from the one PathName
                ' raises, so a listener can tell which element changed.
                Me.attribField = value
                Me.RaisePropertyChanged("Attrib")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSSetFileAttribR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This reply carries no result value, so ErrClass and ErrNum sit at Order 1 and 2 here,
        ''' not at 2 and 3 as in the replies that carry a value.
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
            Set(ByVal value As UShort)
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
            Set(ByVal value As UInteger)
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
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSChangeFileAttrib
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Request that adjusts attributes through two separate values instead of one full
        ''' replacement value.
        ''' </summary>
        Private pathNameField As String

        ''' <summary>
        ''' Add and Remove are both sent exactly as given and each defaults to 0. Nothing here
        ''' compares one with the other, so Add 4 together with Remove 4 is passed on unchanged.
        ''' </summary>
        Private addField As UInteger

        Private removeField As UInteger

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property PathName() As String
            Get
                Return Me.pathNameField
            End Get
            Set(ByVal value As String)
                Me.pathNameField = value
                Me.RaisePropertyChanged("PathName")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Add() As UInteger
            Get
                Return Me.addField
            End Get
            Set(ByVal value As UInteger)
                Me.addField = value
                ' Add and Remove notify under their own names, so a listener bound to one is not
                ' told about changes to the other.
                Me.RaisePropertyChanged("Add")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property Remove() As UInteger
            Get
                Return Me.removeField
            End Get
            Set(ByVal value As UInteger)
                Me.removeField = value
                Me.RaisePropertyChanged("Remove")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSChangeFileAttribR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Status-only reply with the same three elements, in the same order, as the set-attribute
        ''' reply.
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
            Set(ByVal value As UShort)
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
            Set(ByVal value As UInteger)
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
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise the event for a property of its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
