' Declares six data classes that XmlSerializer maps to and from elements in the urn:OPENcontrol
' namespace, each reading and writing its child elements in the fixed sequence set by the Order
' values. Every class uses the same pattern: a private backing field per property, a getter that
' returns the field, and a setter that stores the value and then calls RaisePropertyChanged with
' the property's own name. The PropertyChanged event implements INotifyPropertyChanged, so bound
' controls or other observers learn of every assignment. The classes share no state and never call
' one another. Element and type names that contain hyphens are given in attributes because VB
' identifiers cannot contain them.
Namespace OpenControl
''' <summary>
''' Holds thirteen values that serialize as one element sequence (Order 0 through 12). Serializable
''' allows runtime serialization of its fields, DebuggerStepThrough makes the debugger step over its
''' members, and DesignerCategory("code") makes the IDE open it as code instead of in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")> _
Public Class GETINFO2DATA
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing fields start at CLR defaults, 0 for the numbers and Nothing for the array. A
    ''' property keeps that default when its element is missing from XML being read, so a 0 here may
    ''' mean the value was absent.
    ''' </summary>
    Private statusWordField As UShort

    Private urpField As Double

    Private actToolField As Double

    Private actOffsetField As UShort

    Private progToolField As Double

    Private progOffsetField As UShort

    Private mStatusField As UShort

    Private mValueField() As UShort

    Private ax1NameField As Byte

    Private ax1OffsetField As Double

    Private ax2NameField As Byte

    Private ax2OffsetField As Double

    Private radiusField As Double

    ''' <summary>
    ''' Order fixes the position XmlSerializer uses both for writing and for reading elements. Once
    ''' one member has an Order, every serialized member needs one, or the serializer rejects the
    ''' type. A new property should therefore take the next free number, here 13.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property StatusWord() As UShort
        Get
            Return Me.statusWordField
        End Get
        Set(value As UShort)
            ' The field is stored before the event is raised, so a handler that reads StatusWord
            ' sees the new value. The setter does not compare old and new values, so assigning the
            ' same value again still raises the event.
            Me.statusWordField = value
            Me.RaisePropertyChanged("StatusWord")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property Urp() As Double
        Get
            Return Me.urpField
        End Get
        Set(value As Double)
            Me.urpField = value
            Me.RaisePropertyChanged("Urp")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property ActTool() As Double
        Get
            Return Me.actToolField
        End Get
        Set(value As Double)
            Me.actToolField = value
            Me.RaisePropertyChanged("ActTool")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property ActOffset() As UShort
        Get
            Return Me.actOffsetField
        End Get
        Set(value As UShort)
            Me.actOffsetField = value
            Me.RaisePropertyChanged("ActOffset")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property ProgTool() As Double
        Get
            Return Me.progToolField
        End Get
        Set(value As Double)
            Me.progToolField = value
            Me.RaisePropertyChanged("ProgTool")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property ProgOffset() As UShort
        Get
            Return Me.progOffsetField
        End Get
        Set(value As UShort)
            Me.progOffsetField = value
            Me.RaisePropertyChanged("ProgOffset")
        End Set
    End Property

    ''' <summary>
    ''' The element is named M-Status while the property is MStatus. Renaming the property leaves
    ''' the XML unchanged, but editing this string changes which element is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("M-Status", Order:=6)> _
    Public Property MStatus() As UShort
        Get
            Return Me.mStatusField
        End Get
        Set(value As UShort)
            Me.mStatusField = value
            Me.RaisePropertyChanged("MStatus")
        End Set
    End Property

    ''' <summary>
    ''' Serializes as an M-Value wrapper with one item child per entry, so {3, 7} becomes
    ''' &lt;M-Value&gt;&lt;item&gt;3&lt;/item&gt;&lt;item&gt;7&lt;/item&gt;&lt;/M-Value&gt;. Because
    ''' IsNullable is True on the wrapper, a Nothing array is written as M-Value with xsi:nil="true"
    ''' rather than left out. Items themselves are never written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("M-Value", IsNullable:=True, Order:=7), _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)> _
    Public Property MValue() As UShort()
        Get
            Return Me.mValueField
        End Get
        Set(value() As UShort)
            Me.mValueField = value
            Me.RaisePropertyChanged("MValue")
        End Set
    End Property

    ''' <summary>
    ''' Ax1Name and Ax2Name are Byte, so they serialize as numbers from 0 to 255. Incoming text
    ''' outside that range makes deserialization fail rather than wrap around.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
    Public Property Ax1Name() As Byte
        Get
            Return Me.ax1NameField
        End Get
        Set(value As Byte)
            Me.ax1NameField = value
            Me.RaisePropertyChanged("Ax1Name")
        End Set
    End Property

    ''' <summary>
    ''' Double elements are written and parsed in invariant format by XmlSerializer. For example,
    ''' 12.5 is always written with a period, whatever the machine's decimal separator.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
    Public Property Ax1Offset() As Double
        Get
            Return Me.ax1OffsetField
        End Get
        Set(value As Double)
            Me.ax1OffsetField = value
            Me.RaisePropertyChanged("Ax1Offset")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
    Public Property Ax2Name() As Byte
        Get
            Return Me.ax2NameField
        End Get
        Set(value As Byte)
            Me.ax2NameField = value
            Me.RaisePropertyChanged("Ax2Name")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=11)> _
    Public Property Ax2Offset() As Double
        Get
            Return Me.ax2OffsetField
        End Get
        Set(value As Double)
            Me.ax2OffsetField = value
            Me.RaisePropertyChanged("Ax2Offset")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=12)> _
    Public Property Radius() As Double
        Get
            Return Me.radiusField
        End Get
        Set(value As Double)
            Me.radiusField = value
            Me.RaisePropertyChanged("Radius")
        End Set
    End Property

    ''' <summary>
    ''' VB backs this event with a hidden delegate field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Copies the delegate into a local before the Nothing test. If another thread removes the last
    ''' handler between the test and the call, the call still uses the non-null snapshot. With no
    ''' subscribers it does nothing. It is Protected, so subclasses can raise the event for their
    ''' own properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            ' The sender is this instance and the argument carries the name string. That string
            ' must match the property's actual name, or bindings listening for that property will
            ' not refresh.
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Holds thirty-one values, Order 0 through 30, mostly Byte and UShort settings with several
''' Doubles and two strings. Most element names are hyphenated forms given in the attributes. Only
''' status, substatus and free take their element names straight from the property names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")> _
Public Class GETINFO1DATA
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Each field backs exactly one property. Because these property names are lowercase, the
    ''' element names that come from them are lowercase too.
    ''' </summary>
    Private statusField As Byte

    Private substatusField As Byte

    Private modeselectField As Byte

    Private jogdirField As Byte

    Private speedovField As UShort

    Private feedovField As UShort

    Private rapfeedovField As UShort

    Private manfeedovField As UShort

    Private jogincrField As Double

    Private numaxselField As Byte

    Private axselField() As Byte

    Private actualtoolField As Double

    Private progrtoolField As Double

    Private actualtooloffField As UShort

    Private progrtooloffField As UShort

    Private realspeedField As Double

    Private progrspeedField As Double

    Private progrfeedField As Double

    Private rapidfeedField As Double

    Private realfeedField As Double

    Private feedmisunitField As UShort

    Private mainprogrnameField As String

    Private dryrunField As Byte

    Private rapidoverrideField As Byte

    Private disableslashedblkField As Byte

    Private optionalstopField As Byte

    Private forcerapidfeedField As Byte

    Private autojogretField As Byte

    Private blockretraceField As Byte

    Private lastncerrorField As UShort

    Private freeField As String

    ''' <summary>
    ''' XML element names are case-sensitive, so this property reads only a status element and
    ''' ignores one spelled Status.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property status() As Byte
        Get
            Return Me.statusField
        End Get
        Set(value As Byte)
            Me.statusField = value
            Me.RaisePropertyChanged("status")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property substatus() As Byte
        Get
            Return Me.substatusField
        End Get
        Set(value As Byte)
            Me.substatusField = value
            Me.RaisePropertyChanged("substatus")
        End Set
    End Property

    ''' <summary>
    ''' A name like mode-select cannot be a VB identifier, so the attribute maps the element onto
    ''' the property. Renaming modeselect leaves the XML format unchanged, but editing the string
    ''' changes it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("mode-select", Order:=2)> _
    Public Property modeselect() As Byte
        Get
            Return Me.modeselectField
        End Get
        Set(value As Byte)
            Me.modeselectField = value
            Me.RaisePropertyChanged("modeselect")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("jog-dir", Order:=3)> _
    Public Property jogdir() As Byte
        Get
            Return Me.jogdirField
        End Get
        Set(value As Byte)
            Me.jogdirField = value
            Me.RaisePropertyChanged("jogdir")
        End Set
    End Property

    ''' <summary>
    ''' The four override values are UShort, holding 0 to 65535. A negative or larger number in
    ''' incoming XML makes deserialization fail instead of being clamped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("speed-ov", Order:=4)> _
    Public Property speedov() As UShort
        Get
            Return Me.speedovField
        End Get
        Set(value As UShort)
            Me.speedovField = value
            Me.RaisePropertyChanged("speedov")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("feed-ov", Order:=5)> _
    Public Property feedov() As UShort
        Get
            Return Me.feedovField
        End Get
        Set(value As UShort)
            Me.feedovField = value
            Me.RaisePropertyChanged("feedov")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("rap-feed-ov", Order:=6)> _
    Public Property rapfeedov() As UShort
        Get
            Return Me.rapfeedovField
        End Get
        Set(value As UShort)
            Me.rapfeedovField = value
            Me.RaisePropertyChanged("rapfeedov")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("man-feed-ov", Order:=7)> _
    Public Property manfeedov() As UShort
        Get
            Return Me.manfeedovField
        End Get
        Set(value As UShort)
            Me.manfeedovField = value
            Me.RaisePropertyChanged("manfeedov")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("jog-incr", Order:=8)> _
    Public Property jogincr() As Double
        Get
            Return Me.jogincrField
        End Get
        Set(value As Double)
            Me.jogincrField = value
            Me.RaisePropertyChanged("jogincr")
        End Set
    End Property

    ''' <summary>
    ''' numaxsel and the length of axsel are stored independently. Neither setter checks one against
    ''' the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("num-ax-sel", Order:=9)> _
    Public Property numaxsel() As Byte
        Get
            Return Me.numaxselField
        End Get
        Set(value As Byte)
            Me.numaxselField = value
            Me.RaisePropertyChanged("numaxsel")
        End Set
    End Property

    ''' <summary>
    ''' Unlike MValue, this byte array is a single ax-sel element whose text is base64, so the bytes
    ''' {1, 2, 3} are written as AQID. IsNullable writes a Nothing array as an ax-sel element marked
    ''' xsi:nil="true". Replacing bytes inside the array raises no PropertyChanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ax-sel", DataType:="base64Binary", IsNullable:=True, Order:=10)> _
    Public Property axsel() As Byte()
        Get
            Return Me.axselField
        End Get
        Set(value() As Byte)
            Me.axselField = value
            Me.RaisePropertyChanged("axsel")
        End Set
    End Property

    ''' <summary>
    ''' The tool numbers here are Double, while the matching tool-offset values below are UShort.
    ''' Each keeps whatever type its element carries.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("actual-tool", Order:=11)> _
    Public Property actualtool() As Double
        Get
            Return Me.actualtoolField
        End Get
        Set(value As Double)
            Me.actualtoolField = value
            Me.RaisePropertyChanged("actualtool")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("progr-tool", Order:=12)> _
    Public Property progrtool() As Double
        Get
            Return Me.progrtoolField
        End Get
        Set(value As Double)
            Me.progrtoolField = value
            Me.RaisePropertyChanged("progrtool")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("actual-tool-off", Order:=13)> _
    Public Property actualtooloff() As UShort
        Get
            Return Me.actualtooloffField
        End Get
        Set(value As UShort)
            Me.actualtooloffField = value
            Me.RaisePropertyChanged("actualtooloff")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("progr-tool-off", Order:=14)> _
    Public Property progrtooloff() As UShort
        Get
            Return Me.progrtooloffField
        End Get
        Set(value As UShort)
            Me.progrtooloffField = value
            Me.RaisePropertyChanged("progrtooloff")
        End Set
    End Property

    ''' <summary>
    ''' The speed and feed values are plain Doubles with no range check. Negative or very large
    ''' readings are stored and serialized as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("real-speed", Order:=15)> _
    Public Property realspeed() As Double
        Get
            Return Me.realspeedField
        End Get
        Set(value As Double)
            Me.realspeedField = value
            Me.RaisePropertyChanged("realspeed")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("progr-speed", Order:=16)> _
    Public Property progrspeed() As Double
        Get
            Return Me.progrspeedField
        End Get
        Set(value As Double)
            Me.progrspeedField = value
            Me.RaisePropertyChanged("progrspeed")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("progr-feed", Order:=17)> _
    Public Property progrfeed() As Double
        Get
            Return Me.progrfeedField
        End Get
        Set(value As Double)
            Me.progrfeedField = value
            Me.RaisePropertyChanged("progrfeed")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("rapid-feed", Order:=18)> _
    Public Property rapidfeed() As Double
        Get
            Return Me.rapidfeedField
        End Get
        Set(value As Double)
            Me.rapidfeedField = value
            Me.RaisePropertyChanged("rapidfeed")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("real-feed", Order:=19)> _
    Public Property realfeed() As Double
        Get
            Return Me.realfeedField
        End Get
        Set(value As Double)
            Me.realfeedField = value
            Me.RaisePropertyChanged("realfeed")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("feed-mis-unit", Order:=20)> _
    Public Property feedmisunit() As UShort
        Get
            Return Me.feedmisunitField
        End Get
        Set(value As UShort)
            Me.feedmisunitField = value
            Me.RaisePropertyChanged("feedmisunit")
        End Set
    End Property

    ''' <summary>
    ''' With IsNullable set, a Nothing name is still written as a main-progr-name element marked
    ''' xsi:nil="true", and a nil element reads back as Nothing. The element therefore appears in
    ''' the output whether or not the name is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("main-progr-name", IsNullable:=True, Order:=21)> _
    Public Property mainprogrname() As String
        Get
            Return Me.mainprogrnameField
        End Get
        Set(value As String)
            Me.mainprogrnameField = value
            Me.RaisePropertyChanged("mainprogrname")
        End Set
    End Property

    ''' <summary>
    ''' The run-option values from dry-run to block-retrace are Byte, not Boolean. They serialize as
    ''' numbers, and the setters accept any value from 0 to 255 without checking.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("dry-run", Order:=22)> _
    Public Property dryrun() As Byte
        Get
            Return Me.dryrunField
        End Get
        Set(value As Byte)
            Me.dryrunField = value
            Me.RaisePropertyChanged("dryrun")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("rapid-override", Order:=23)> _
    Public Property rapidoverride() As Byte
        Get
            Return Me.rapidoverrideField
        End Get
        Set(value As Byte)
            Me.rapidoverrideField = value
            Me.RaisePropertyChanged("rapidoverride")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("disable-slashed-blk", Order:=24)> _
    Public Property disableslashedblk() As Byte
        Get
            Return Me.disableslashedblkField
        End Get
        Set(value As Byte)
            Me.disableslashedblkField = value
            Me.RaisePropertyChanged("disableslashedblk")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("optional-stop", Order:=25)> _
    Public Property optionalstop() As Byte
        Get
            Return Me.optionalstopField
        End Get
        Set(value As Byte)
            Me.optionalstopField = value
            Me.RaisePropertyChanged("optionalstop")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("force-rapid-feed", Order:=26)> _
    Public Property forcerapidfeed() As Byte
        Get
            Return Me.forcerapidfeedField
        End Get
        Set(value As Byte)
            Me.forcerapidfeedField = value
            Me.RaisePropertyChanged("forcerapidfeed")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("auto-jog-ret", Order:=27)> _
    Public Property autojogret() As Byte
        Get
            Return Me.autojogretField
        End Get
        Set(value As Byte)
            Me.autojogretField = value
            Me.RaisePropertyChanged("autojogret")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("block-retrace", Order:=28)> _
    Public Property blockretrace() As Byte
        Get
            Return Me.blockretraceField
        End Get
        Set(value As Byte)
            Me.blockretraceField = value
            Me.RaisePropertyChanged("blockretrace")
        End Set
    End Property

    ''' <summary>
    ''' last-nc-error is a UShort. As with the other numeric elements, a missing element leaves it
    ''' at 0 after deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("last-nc-error", Order:=29)> _
    Public Property lastncerror() As UShort
        Get
            Return Me.lastncerrorField
        End Get
        Set(value As UShort)
            Me.lastncerrorField = value
            Me.RaisePropertyChanged("lastncerror")
        End Set
    End Property

    ''' <summary>
    ''' free has no element-name override and is nullable like mainprogrname. A Nothing value still
    ''' produces a free element marked nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=30)> _
    Public Property free() As String
        Get
            Return Me.freeField
        End Get
        Set(value As String)
            Me.freeField = value
            Me.RaisePropertyChanged("free")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Each class has its own copy of this helper because they share no base class. A change to how
    ''' notification is raised must be made in every class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Holds one axis record of four elements in fixed order: Byte AxisName and mode, then Double
''' position and TotalOffset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")> _
Public Class GETINTDATA
    Implements System.ComponentModel.INotifyPropertyChanged

    Private axisNameField As Byte

    Private modeField As Byte

    Private positionField As Double

    Private totalOffsetField As Double

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property AxisName() As Byte
        Get
            Return Me.axisNameField
        End Get
        Set(value As Byte)
            Me.axisNameField = value
            Me.RaisePropertyChanged("AxisName")
        End Set
    End Property

    ''' <summary>
    ''' mode and position have lowercase element names while AxisName and TotalOffset keep their
    ''' capitals. Each element name follows its property name exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property mode() As Byte
        Get
            Return Me.modeField
        End Get
        Set(value As Byte)
            Me.modeField = value
            Me.RaisePropertyChanged("mode")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property position() As Double
        Get
            Return Me.positionField
        End Get
        Set(value As Double)
            Me.positionField = value
            Me.RaisePropertyChanged("position")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property TotalOffset() As Double
        Get
            Return Me.totalOffsetField
        End Get
        Set(value As Double)
            Me.totalOffsetField = value
            Me.RaisePropertyChanged("TotalOffset")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' TypeName maps the class to the XML type AX-ORIG-NUM, which VB cannot use as a class name. The
''' class can be renamed without affecting the XML, but editing TypeName changes the type name the
''' serializer uses.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="AX-ORIG-NUM", [Namespace]:="urn:OPENcontrol")> _
Public Class AXORIGNUM
    Implements System.ComponentModel.INotifyPropertyChanged

    Private axisNameField As Byte

    Private originNumberField As Byte

    ''' <summary>
    ''' OriginFlag is a UShort. Incoming values must fit 0 to 65535 or deserialization fails, and
    ''' the setter applies no further check.
    ''' </summary>
    Private originFlagField As UShort

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property AxisName() As Byte
        Get
            Return Me.axisNameField
        End Get
        Set(value As Byte)
            Me.axisNameField = value
            Me.RaisePropertyChanged("AxisName")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property OriginNumber() As Byte
        Get
            Return Me.originNumberField
        End Get
        Set(value As Byte)
            Me.originNumberField = value
            Me.RaisePropertyChanged("OriginNumber")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property OriginFlag() As UShort
        Get
            Return Me.originFlagField
        End Get
        Set(value As UShort)
            Me.originFlagField = value
            Me.RaisePropertyChanged("OriginFlag")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Maps to the XML type USER-TABLE-II and wraps a single Double array, serialized as one UserVal
''' element with item children.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="USER-TABLE-II", [Namespace]:="urn:OPENcontrol")> _
Public Class USERTABLEII
    Implements System.ComponentModel.INotifyPropertyChanged

    Private userValField() As Double

    ''' <summary>
    ''' With no name given, the wrapper element is UserVal, so {1.5, 2} becomes
    ''' &lt;UserVal&gt;&lt;item&gt;1.5&lt;/item&gt;&lt;item&gt;2&lt;/item&gt;&lt;/UserVal&gt;. A
    ''' Nothing array is written as UserVal marked nil. The array length is not fixed or checked.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True, Order:=0), _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)> _
    Public Property UserVal() As Double()
        Get
            Return Me.userValField
        End Get
        Set(value() As Double)
            Me.userValField = value
            Me.RaisePropertyChanged("UserVal")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Maps to the XML type OFFSET-VAL-II and holds three Doubles in the fixed order ValOrig,
''' MaxChangeVal, ActChangeVal.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="OFFSET-VAL-II", [Namespace]:="urn:OPENcontrol")> _
Public Class OFFSETVALII
    Implements System.ComponentModel.INotifyPropertyChanged

    Private valOrigField As Double

    Private maxChangeValField As Double

    Private actChangeValField As Double

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property ValOrig() As Double
        Get
            Return Me.valOrigField
        End Get
        Set(value As Double)
            Me.valOrigField = value
            Me.RaisePropertyChanged("ValOrig")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property MaxChangeVal() As Double
        Get
            Return Me.maxChangeValField
        End Get
        Set(value As Double)
            ' The setters store each value independently. Nothing here keeps ActChangeVal within
            ' MaxChangeVal, so a caller that needs that bound must check it before assigning.
            Me.maxChangeValField = value
            Me.RaisePropertyChanged("MaxChangeVal")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property ActChangeVal() As Double
        Get
            Return Me.actChangeValField
        End Get
        Set(value As Double)
            Me.actChangeValField = value
            Me.RaisePropertyChanged("ActChangeVal")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same snapshot-then-invoke pattern as the other classes. It raises nothing when
    ''' PropertyChanged has no subscribers.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
