' Defines XML-serializable request and reply message classes in the urn:OPENcontrol namespace for
' a find-first, find-next, find-close sequence and for removing a file. Each request class holds
' only its inputs. Each class whose name ends in R holds a reply: a UShort retval, ErrClass and
' ErrNum, plus any payload. The UInteger Finder appears in the find-first reply and in the
' find-next and find-close requests, so a caller copies it from one message into the next. Every
' setter stores its value and then raises PropertyChanged with the property's own name, and no
' state is shared between classes.
Namespace OpenControl

''' <summary>
''' With AnonymousType:=true, the schema gives this class no named type of its own, so it is written
''' as the inline content of an element. Without an XmlRoot attribute, XmlSerializer uses the class
''' name as the root element name, which means renaming the class changes the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class LogFSFindFirst
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until it is assigned. Because the property has IsNullable:=true, Nothing is
    ''' written as an element marked xsi:nil instead of being left out. An empty string is written
    ''' as an empty element.
    ''' </summary>
    Private fileNameField As String
    
    ''' <summary>
    ''' Order fixes where each element falls in the output. XmlSerializer rejects a class where some
    ''' serialized members have Order and others don't, so any new property here needs its own Order
    ''' value as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property FileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
            ' The event fires after the field is written, so a handler that reads FileName sees
            ' the new value. No equality check is made, so assigning the same string again still
            ' fires the event. The string must match the property name exactly, or listeners bound
            ' by name will not refresh.
            Me.RaisePropertyChanged("FileName")
        End Set
    End Property
    
    ''' <summary>
    ''' In VB, RaiseEvent with no subscribers does nothing. This lets the setters run on instances
    ''' that nobody observes, including those that XmlSerializer builds while reading.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Builds a new PropertyChangedEventArgs for each call. It is Protected, so a derived class can
    ''' signal its own changes through the same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The elements are written in Order 0 to 4: retval, FindData, Finder, ErrClass, ErrNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class LogFSFindFirstR
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds values from 0 to 65535. Value-type fields here have no Specified companion member, so
    ''' they are always serialized. If the element is missing on read, the field keeps its default
    ''' of 0.
    ''' </summary>
    Private retvalField As UShort
    
    ''' <summary>
    ''' The setter replaces the whole value and raises a single event named FindData. Changing
    ''' members inside the stored object raises nothing on this class.
    ''' </summary>
    Private findDataField As FILEFINDDATA
    
    ''' <summary>
    ''' Carries the same UInteger that LogFSFindNext and LogFSFindClose send in their own Finder
    ''' element. It reads as 0 if the reply did not include it.
    ''' </summary>
    Private finderField As UInteger
    
    Private errClassField As UInteger
    
    Private errNumField As UInteger
    
    ''' <summary>
    ''' No ElementName is given, so the element name comes from the property name and is written in
    ''' lower case as retval. Renaming or re-casing the property changes the XML.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property FindData() As FILEFINDDATA
        Get
            Return Me.findDataField
        End Get
        Set
            Me.findDataField = value
            Me.RaisePropertyChanged("FindData")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Finder() As UInteger
        Get
            Return Me.finderField
        End Get
        Set
            Me.finderField = value
            Me.RaisePropertyChanged("Finder")
        End Set
    End Property
    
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

''' <summary>
''' A request with a single element, Finder, at Order 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class LogFSFindNext
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts at 0. Because value types are always serialized, an instance whose Finder was never
    ''' set still sends a Finder element with the value 0.
    ''' </summary>
    Private finderField As UInteger
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Finder() As UInteger
        Get
            Return Me.finderField
        End Get
        Set
            Me.finderField = value
            Me.RaisePropertyChanged("Finder")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has the same shape as LogFSFindFirstR, except that Order 2 holds a Boolean Found where that
''' class holds Finder.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class LogFSFindNextR
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private retvalField As UShort
    
    Private findDataField As FILEFINDDATA
    
    ''' <summary>
    ''' XML writes it as true or false, and it defaults to False when the element is absent. Setting
    ''' it to the same value again still raises PropertyChanged.
    ''' </summary>
    Private foundField As Boolean
    
    Private errClassField As UInteger
    
    Private errNumField As UInteger
    
    ''' <summary>
    ''' Same lower-case element name as in the other reply classes, so every reply carries its
    ''' status under one name, retval.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property FindData() As FILEFINDDATA
        Get
            Return Me.findDataField
        End Get
        Set
            Me.findDataField = value
            Me.RaisePropertyChanged("FindData")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Found() As Boolean
        Get
            Return Me.foundField
        End Get
        Set
            Me.foundField = value
            Me.RaisePropertyChanged("Found")
        End Set
    End Property
    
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

''' <summary>
''' Carries the same UInteger Finder element as LogFSFindNext. The two classes differ only in type
''' name, and that name is what becomes the root element name when serialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class LogFSFindClose
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private finderField As UInteger
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Finder() As UInteger
        Get
            Return Me.finderField
        End Get
        Set
            Me.finderField = value
            Me.RaisePropertyChanged("Finder")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds only status: retval at Order 0, then ErrClass and ErrNum at 1 and 2. This is the same
''' layout as LogFSRemoveFileR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class LogFSFindCloseR
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Defaults to 0 like the other value fields, so a freshly constructed reply serializes as
    ''' three zero-valued elements.
    ''' </summary>
    Private retvalField As UShort
    
    Private errClassField As UInteger
    
    Private errNumField As UInteger
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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

''' <summary>
''' PathName and FileName are sent as separate elements, Order 0 and then 1. The class does not
''' join, trim or check them, so each string goes out as assigned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class LogFSRemoveFile
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private pathNameField As String
    
    Private fileNameField As String
    
    ''' <summary>
    ''' Like FileName, a PathName of Nothing is written as a nil element rather than omitted. This
    ''' keeps both elements present in their fixed order.
    ''' </summary>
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
    ''' Order 1 means FileName always follows PathName in the output, whichever property was
    ''' assigned first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property FileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
            Me.RaisePropertyChanged("FileName")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A status-only reply with the same three elements and orders as LogFSFindCloseR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class LogFSRemoveFileR
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of the three fields is a value type, so all three elements are written even when unset.
    ''' A serialized reply always has retval, ErrClass and ErrNum in that order.
    ''' </summary>
    Private retvalField As UShort
    
    Private errClassField As UInteger
    
    Private errNumField As UInteger
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
    
    ''' <summary>
    ''' Each call passes Me as the sender, so one handler can serve several message objects and tell
    ''' them apart by sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
