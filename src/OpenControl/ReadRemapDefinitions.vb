' Defines XML-serializable message classes in the urn:OPENcontrol namespace, grouped in pairs: one
' class holds inputs (array size, type, mode, axis and parameter ids, a value), and a class of the
' same name plus R holds a UShort retval, ErrClass, ErrNum and any returned data. The classes only
' store data. XmlSerializer reads and writes them through their public properties, taking each
' element name from the property name and the element sequence from each Order value. Every setter
' stores the value and then raises PropertyChanged with the property's name, so bound views
' refresh on every assignment, even one that repeats the current value.
Imports System.ComponentModel

Namespace OpenControl

#Region "Read Remap Definitions"
''' <summary>
''' AnonymousType:=True makes the schema declare this type inline under its element rather than as a
''' named type. Elements from a namespace other than urn:OPENcontrol are not matched to these
''' properties. DebuggerStepThrough makes the debugger step over these accessors.
''' </summary>
<System.Serializable(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.Diagnostics.DebuggerStepThrough(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
Public Class ReadRemapDefinitions
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Starts at 0 and is never checked against any array, so a negative value passes through
    ''' unchanged.
    ''' </summary>
    Private arraySizeField As Integer

    ''' <summary>
    ''' XmlSerializer writes value-type elements even when they were never set, so an unset Type
    ''' goes out as 0 rather than being omitted.
    ''' </summary>
    Private typeField As Integer

    ''' <summary>
    ''' Order:=0 puts this element first. Once one member has an Order, XmlSerializer requires an
    ''' Order on every serialized member, so any new property here needs its own Order, normally the
    ''' next number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
    Public Property ArraySize() As Integer
        Get
            Return Me.arraySizeField
        End Get
        Set(value As Integer)
            Me.arraySizeField = value
            ' The name string is passed literally. If the property is renamed without updating
            ' this string, bound listeners keep watching a name that is never raised.
            Me.RaisePropertyChanged("ArraySize")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
    Public Property Type() As Integer
        Get
            Return Me.typeField
        End Get
        Set(value As Integer)
            Me.typeField = value
            Me.RaisePropertyChanged("Type")
        End Set
    End Property

    ''' <summary>
    ''' Handlers run synchronously on the thread that executes the setter. When no handler is
    ''' attached, RaiseEvent does nothing.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected, so derived classes can raise notifications for their own properties. Each call
    ''' allocates new event args.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Reply shape for the read request: retval, the REMAPDEF array, a count and two error fields,
''' serialized in that order.
''' </summary>
<System.Serializable(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.Diagnostics.DebuggerStepThrough(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
Public Class ReadRemapDefinitionsR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' UShort maps to xs:unsignedShort, so an incoming retval outside 0 to 65535 makes
    ''' deserialization throw instead of wrapping.
    ''' </summary>
    Private retvalField As UShort

    ''' <summary>
    ''' Stores the array reference as given, without copying. Later changes to elements of the
    ''' caller's array show up here without any PropertyChanged event.
    ''' </summary>
    Private arrayField() As REMAPDEF

    ''' <summary>
    ''' Serialized as its own element and not derived from Array.Length. For example, three items
    ''' with DefinitionsCnt 2 are written exactly as given.
    ''' </summary>
    Private definitionsCntField As Integer

    Private errClassField As UInteger

    Private errNumField As UInteger

    ''' <summary>
    ''' The element name is the lowercase property name retval. XML names are case-sensitive, so
    ''' this casing must stay as it is to match incoming documents.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
    Public Property retval() As UShort
        Get
            Return Me.retvalField
        End Get
        Set(value As UShort)
            Me.retvalField = value
            Me.RaisePropertyChanged("retval")
        End Set
    End Property

    ''' <summary>
    ''' With IsNullable:=True on the array, a Nothing array is written as an empty element marked
    ''' xsi:nil and read back as Nothing. IsNullable:=False on the items means a Nothing entry
    ''' inside the array produces no item element, so the XML can hold fewer items than Length.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True, Order:=1),
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>
    Public Property Array() As REMAPDEF()
        Get
            Return Me.arrayField
        End Get
        Set(value As REMAPDEF())
            Me.arrayField = value
            Me.RaisePropertyChanged("Array")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
    Public Property DefinitionsCnt() As Integer
        Get
            Return Me.definitionsCntField
        End Get
        Set(value As Integer)
            Me.definitionsCntField = value
            Me.RaisePropertyChanged("DefinitionsCnt")
        End Set
    End Property

    ''' <summary>
    ''' UInteger maps to xs:unsignedInt, covering 0 to 4294967295. A negative number in the XML
    ''' fails deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
    Public Property ErrClass() As UInteger
        Get
            Return Me.errClassField
        End Get
        Set(value As UInteger)
            Me.errClassField = value
            Me.RaisePropertyChanged("ErrClass")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>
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
    ''' Each class declares its own event, so a handler attached to one message object never hears
    ''' changes made to another.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
#End Region

#Region "Write Remap Definitions"
''' <summary>
''' Input for writing definitions. Unlike the read request, it carries the REMAPDEF array itself.
''' Type comes after the array here (Order 2) rather than second, so element order differs between
''' the two requests.
''' </summary>
<System.Serializable(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.Diagnostics.DebuggerStepThrough(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
Public Class WriteRemapDefinitions
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Kept separately from the array. Setting Array does not update it, so callers must keep the
    ''' two consistent themselves.
    ''' </summary>
    Private arraySizeField As Integer

    Private arrayField() As REMAPDEF

    Private typeField As Integer

    ''' <summary>
    ''' Passed through as an Integer; no range is checked here.
    ''' </summary>
    Private modeField As Integer

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
    Public Property ArraySize() As Integer
        Get
            Return Me.arraySizeField
        End Get
        Set(value As Integer)
            Me.arraySizeField = value
            Me.RaisePropertyChanged("ArraySize")
        End Set
    End Property

    ''' <summary>
    ''' Follows the same nil and item rules as the read reply's Array. The reference is stored, not
    ''' copied.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True, Order:=1),
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>
    Public Property Array() As REMAPDEF()
        Get
            Return Me.arrayField
        End Get
        Set(value As REMAPDEF())
            Me.arrayField = value
            Me.RaisePropertyChanged("Array")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
    Public Property Type() As Integer
        Get
            Return Me.typeField
        End Get
        Set(value As Integer)
            Me.typeField = value
            Me.RaisePropertyChanged("Type")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
    Public Property Mode() As Integer
        Get
            Return Me.modeField
        End Get
        Set(value As Integer)
            Me.modeField = value
            Me.RaisePropertyChanged("Mode")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Reply to the write request. It carries only retval and the two error fields; no definitions come
''' back.
''' </summary>
<System.Serializable(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.Diagnostics.DebuggerStepThrough(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
Public Class WriteRemapDefinitionsR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private retvalField As UShort

    Private errClassField As UInteger

    Private errNumField As UInteger

    ''' <summary>
    ''' Like the other retval elements, this is the lowercase property name at Order 0, ahead of the
    ''' error fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
    Public Property retval() As UShort
        Get
            Return Me.retvalField
        End Get
        Set(value As UShort)
            Me.retvalField = value
            Me.RaisePropertyChanged("retval")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
    Public Property ErrClass() As UInteger
        Get
            Return Me.errClassField
        End Get
        Set(value As UInteger)
            Me.errClassField = value
            Me.RaisePropertyChanged("ErrClass")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
    Public Property ErrNum() As UInteger
        Get
            Return Me.errNumField
        End Get
        Set(value As UInteger)
            Me.errNumField = value
            Me.RaisePropertyChanged("ErrNum")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
#End Region

#Region "Servo Parameters"
''' <summary>
''' Request that names one axis and one parameter by UShort ids, each limited to 0 to 65535 on the
''' wire.
''' </summary>
<System.Serializable(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.Diagnostics.DebuggerStepThrough(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
Public Class GetServoPar
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private axisIdField As UShort

    Private parIdField As UShort

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
    Public Property AxisId() As UShort
        Get
            Return Me.axisIdField
        End Get
        Set(value As UShort)
            Me.axisIdField = value
            Me.RaisePropertyChanged("AxisId")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
    Public Property ParId() As UShort
        Get
            Return Me.parIdField
        End Get
        Set(value As UShort)
            Me.parIdField = value
            Me.RaisePropertyChanged("ParId")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


''' <summary>
''' Reply to GetServoPar. Value sits at Order 1, between retval and the error fields.
''' </summary>
<System.Serializable(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.Diagnostics.DebuggerStepThrough(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
Public Class GetServoParR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private retvalField As UShort

    ''' <summary>
    ''' XmlSerializer writes a Double in invariant-culture form and uses INF, -INF and NaN for the
    ''' special values, so the value round-trips regardless of the machine's locale.
    ''' </summary>
    Private valueField As Double

    Private errClassField As UInteger

    Private errNumField As UInteger

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
    Public Property retval() As UShort
        Get
            Return Me.retvalField
        End Get
        Set(value As UShort)
            Me.retvalField = value
            Me.RaisePropertyChanged("retval")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
    Public Property Value() As Double
        Get
            Return Me.valueField
        End Get
        Set(value As Double)
            ' Inside this setter, value is the Double parameter. VB names are case-insensitive, so
            ' it hides the property Value, and the Me. prefix is what reaches the field.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
    Public Property ErrClass() As UInteger
        Get
            Return Me.errClassField
        End Get
        Set(value As UInteger)
            Me.errClassField = value
            Me.RaisePropertyChanged("ErrClass")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
    Public Property ErrNum() As UInteger
        Get
            Return Me.errNumField
        End Get
        Set(value As UInteger)
            Me.errNumField = value
            Me.RaisePropertyChanged("ErrNum")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request carrying an axis id, a parameter id and the new Double, in that element order. The ids
''' have the same ranges as in GetServoPar.
''' </summary>
<System.Serializable(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.Diagnostics.DebuggerStepThrough(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
Public Class SetServoPar
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private axisIdField As UShort

    Private parIdField As UShort

    Private valueField As Double

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
    Public Property AxisId() As UShort
        Get
            Return Me.axisIdField
        End Get
        Set(value As UShort)
            Me.axisIdField = value
            Me.RaisePropertyChanged("AxisId")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
    Public Property ParId() As UShort
        Get
            Return Me.parIdField
        End Get
        Set(value As UShort)
            Me.parIdField = value
            Me.RaisePropertyChanged("ParId")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
    Public Property Value() As Double
        Get
            Return Me.valueField
        End Get
        Set(value As Double)
            ' Same parameter-shadowing case as in GetServoParR.Value: value here is the setter
            ' argument, not the property.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


''' <summary>
''' Reply to SetServoPar, with the same three elements in the same order as WriteRemapDefinitionsR.
''' </summary>
<System.Serializable(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.Diagnostics.DebuggerStepThrough(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
Public Class SetServoParR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private retvalField As UShort

    Private errClassField As UInteger

    Private errNumField As UInteger

    ''' <summary>
    ''' As in the other replies, retval is written first and both error fields follow it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
    Public Property retval() As UShort
        Get
            Return Me.retvalField
        End Get
        Set(value As UShort)
            Me.retvalField = value
            Me.RaisePropertyChanged("retval")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
    Public Property ErrClass() As UInteger
        Get
            Return Me.errClassField
        End Get
        Set(value As UInteger)
            Me.errClassField = value
            Me.RaisePropertyChanged("ErrClass")
        End Set
    End Property

    ''' <summary>
    ''' ErrNum is always the last element in these replies. A new member added after it would need
    ''' Order 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
    Public Property ErrNum() As UInteger
        Get
            Return Me.errNumField
        End Get
        Set(value As UInteger)
            Me.errNumField = value
            Me.RaisePropertyChanged("ErrNum")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same notification path as the other classes; the event args carry only the property name,
    ''' not the old or new value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


#End Region

End Namespace
