' Defines plain data classes that XmlSerializer maps to and from elements in the urn:OPENcontrol
' namespace. The classes whose names end in R each hold a 16-bit retval followed by two 32-bit
' fields, ErrClass and ErrNum, in a fixed element order. LogFSCreateDir, LogFSCreateFile and
' LogFSGetFileSize each hold a single nullable PathName string, and LogFSReloadDriveList holds
' nothing. Every class implements INotifyPropertyChanged, and every setter stores its value and
' then raises the event with the property's name, so listeners see both local edits and values
' assigned during deserialization. The classes share no state, and no call order is required
' beyond subscribing before the change you want to observe.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel

Namespace OpenControl

    ''' <summary>
    ''' AnonymousType means the schema gives this type no separate named type, so it appears only
    ''' inline under its element. Serializable lets the runtime formatters copy its fields as well.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSRemoveDriveR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backs retval. As a UShort it holds 0 to 65535 and reads 0 until the setter or the
        ''' deserializer assigns it.
        ''' </summary>
        Private retvalField As UShort

        ''' <summary>
        ''' Backs ErrClass, which ranges from 0 to 4294967295 and defaults to 0.
        ''' </summary>
        Private errClassField As UInteger

        Private errNumField As UInteger

        ''' <summary>
        ''' Order 0 puts retval first. Once any member carries Order, XmlSerializer requires every
        ''' serialized member of the class to carry one, so a new property here must also get an
        ''' Order, such as 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                ' The field is written before the event is raised, so a handler that reads retval
                ' back sees the new value. The event fires even when the value is unchanged.
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 means that, on reading, ErrClass must come after retval in the XML.
        ''' </summary>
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

        ''' <summary>
        ''' Order 2 places ErrNum last, so the serialized sequence is retval, ErrClass, ErrNum.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                Me.errNumField = value
                ' This literal must match the property name exactly. If the property is renamed
                ' without changing the string, bindings listen for a name that is never raised.
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        ''' <summary>
        ''' Handlers attach here, and binding frameworks find this event through the
        ''' INotifyPropertyChanged interface.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters on an object that
            ' nobody listens to, such as one just built by the deserializer, only store the value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' LogFSReloadDriveList has no serializable members, so it reads and writes an element with no
    ''' child content.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSReloadDriveList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' LogFSReloadDriveListR uses the same three-element layout as LogFSRemoveDriveR, so the same
    ''' retval, ErrClass, ErrNum order applies when reading either.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSReloadDriveListR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As UShort

        Private errClassField As UInteger

        ''' <summary>
        ''' Backs ErrNum. Because it is unsigned, converting a negative Integer with CUInt before
        ''' assigning it raises OverflowException under VB's default overflow checking.
        ''' </summary>
        Private errNumField As UInteger

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                ' This raises the notification after the store, just as the other setters do.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' LogFSCreateDir holds one path string. Because PathName is nullable in the XML, a Nothing
    ''' path still produces an element instead of being left out.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSCreateDir
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This stays Nothing until assigned. The class neither validates nor alters the path, so
        ''' whatever string is set is written exactly as given.
        ''' </summary>
        Private pathNameField As String

        ''' <summary>
        ''' With IsNullable, a Nothing PathName is written as an element with xsi:nil="true", and
        ''' reading that element sets it back to Nothing. An empty string instead produces an empty
        ''' element, which reads back as an empty string.
        ''' </summary>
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' LogFSCreateDirR has the same retval, ErrClass, ErrNum layout and notification behaviour as
    ''' the other R classes in this namespace.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSCreateDirR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As UShort

        Private errClassField As UInteger

        Private errNumField As UInteger

        ''' <summary>
        ''' Order 0 again: when the XML is read, the element order must match these numbers.
        ''' </summary>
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                ' Store first, then notify, as in every setter here.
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
    ''' LogFSCreateFile has the same shape as LogFSCreateDir. Because no TypeName is given,
    ''' XmlSerializer takes the element name from the class name, so renaming the class changes the
    ''' XML it reads and writes.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSCreateFile
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private pathNameField As String

        ''' <summary>
        ''' As with LogFSCreateDir, Nothing is written as a nil element, not left out.
        ''' </summary>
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' LogFSCreateFileR repeats the three-field layout, so code that reads one R class's fields can
    ''' read this one the same way.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSCreateFileR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As UShort

        Private errClassField As UInteger

        ''' <summary>
        ''' Backs ErrNum and defaults to 0 when the element sets no value.
        ''' </summary>
        Private errNumField As UInteger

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

        ''' <summary>
        ''' Order 2 keeps ErrNum after ErrClass, the same as in the sibling R classes.
        ''' </summary>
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' LogFSGetFileSize carries only the path. No member of this class holds a size.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")> _
    Public Class LogFSGetFileSize
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private pathNameField As String

        ''' <summary>
        ''' A nil PathName round-trips as Nothing, and an empty string round-trips as an empty
        ''' string, so callers can tell the two apart.
        ''' </summary>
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

        ''' <summary>
        ''' Subscribe before assigning PathName, because the event is raised only at the moment a
        ''' setter runs.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is this instance, so a handler shared by several objects can tell which
            ' one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
