' Defines data classes that XmlSerializer maps to and from XML in the urn:OPENcontrol namespace.
' An INPUTINFO wraps a process number, an input flag byte and a USERINPTAB. The USERINPTAB holds
' geometry bytes, a DEKEY set of key byte sequences, arrays of DEFIELD and DEFRAME entries, eight
' raw byte definitions and a colour list. Each DEFIELD can carry a DEFIELDCHECK, whose value is a
' DEFIELDCONTROL of optional typed range arrays. Every property wraps one private field: its
' setter stores the value and then raises PropertyChanged with the property's name, without
' validating or comparing. Elements are written in the Order given on each property, byte arrays
' as base64 text and numeric arrays as lists of item elements.
Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="DE-FIELD-CONTROL", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class DEFIELDCONTROL
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' DEFIELDCONTROL holds eight independent optional arrays, and any of them may be Nothing.
        ''' Nothing in the class requires one to be set or links their lengths. strmatchField is
        ''' kept as raw bytes and travels as base64 text under the str-match element.
        ''' </summary>
        Private strmatchField() As Byte
        
        ''' <summary>
        ''' Because this Byte array is marked base64Binary, it is written as one base64 string
        ''' rather than as item elements like the other range arrays. For example, the bytes {1, 2,
        ''' 3} become the text AQID.
        ''' </summary>
        Private rangebyteField() As Byte
        
        ''' <summary>
        ''' Each item must fit a Short (-32768 to 32767). Item text outside that range makes
        ''' XmlSerializer fail the read instead of clipping the value.
        ''' </summary>
        Private rangeintField() As Short
        
        Private rangelongField() As Long
        
        ''' <summary>
        ''' UShort items accept 0 to 65535, so a negative item in the XML fails deserialization.
        ''' </summary>
        Private rangeuintField() As UShort
        
        Private rangeulongField() As ULong
        
        ''' <summary>
        ''' Although the name suggests float, this field is declared Double, the same type as
        ''' rangedoubleField. Both therefore carry full 64-bit floating values, and 1.5 is written
        ''' as the item text 1.5.
        ''' </summary>
        Private rangefloatField() As Double
        
        Private rangedoubleField() As Double
        
        ''' <summary>
        ''' IsNullable:=true makes a Nothing array serialize as an empty element carrying
        ''' xsi:nil="true" rather than being omitted. Reading that element back gives Nothing, while
        ''' a zero-length array round-trips as an empty element and stays zero-length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("str-match", DataType:="base64Binary", IsNullable:=true, Order:=0)>  _
        Public Property strmatch() As Byte()
            Get
                ' The getter returns the stored array itself, not a copy. Changing its elements
                ' alters this object without raising PropertyChanged; only assigning a new array
                ' raises the event.
                Return Me.strmatchField
            End Get
            Set
                Me.strmatchField = value
                ' The name string is matched literally by listeners, so renaming the property
                ' without changing this string leaves listeners watching a stale name. The event
                ' also fires when the same array is assigned again.
                Me.RaisePropertyChanged("strmatch")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("range-byte", DataType:="base64Binary", IsNullable:=true, Order:=1)>  _
        Public Property rangebyte() As Byte()
            Get
                Return Me.rangebyteField
            End Get
            Set
                Me.rangebyteField = value
                Me.RaisePropertyChanged("rangebyte")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray plus XmlArrayItem nests each value in its own item element. For example, {3,
        ''' -4} is written as range-int containing item 3 and item -4, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("range-int", IsNullable:=true, Order:=2),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property rangeint() As Short()
            Get
                Return Me.rangeintField
            End Get
            Set
                Me.rangeintField = value
                Me.RaisePropertyChanged("rangeint")
            End Set
        End Property
        
        ''' <summary>
        ''' Long items span the full signed 64-bit range, written as decimal text.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("range-long", IsNullable:=true, Order:=3),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property rangelong() As Long()
            Get
                Return Me.rangelongField
            End Get
            Set
                Me.rangelongField = value
                Me.RaisePropertyChanged("rangelong")
            End Set
        End Property
        
        ''' <summary>
        ''' Same item layout as range-int, but each value must lie between 0 and 65535.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("range-uint", IsNullable:=true, Order:=4),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property rangeuint() As UShort()
            Get
                Return Me.rangeuintField
            End Get
            Set
                Me.rangeuintField = value
                Me.RaisePropertyChanged("rangeuint")
            End Set
        End Property
        
        ''' <summary>
        ''' ULong items allow values up to 18446744073709551615, and a minus sign in the item text
        ''' fails the read.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("range-ulong", IsNullable:=true, Order:=5),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property rangeulong() As ULong()
            Get
                Return Me.rangeulongField
            End Get
            Set
                Me.rangeulongField = value
                Me.RaisePropertyChanged("rangeulong")
            End Set
        End Property
        
        ''' <summary>
        ''' Items are Double, so fractional and very large values survive a round trip unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("range-float", IsNullable:=true, Order:=6),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property rangefloat() As Double()
            Get
                Return Me.rangefloatField
            End Get
            Set
                Me.rangefloatField = value
                Me.RaisePropertyChanged("rangefloat")
            End Set
        End Property
        
        ''' <summary>
        ''' Double items follow XmlConvert text rules, so special values appear as NaN, INF and -INF
        ''' rather than as numbers.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("range-double", IsNullable:=true, Order:=7),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property rangedouble() As Double()
            Get
                Return Me.rangedoubleField
            End Get
            Set
                Me.rangedoubleField = value
                Me.RaisePropertyChanged("rangedouble")
            End Set
        End Property
        
        ''' <summary>
        ''' A single event serves every property of the instance. Handlers run synchronously inside
        ''' the setter, before the assignment call returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters work on a newly
        ''' constructed object. XmlSerializer builds and fills the object through these setters
        ''' before any caller can subscribe, so events raised during deserialization reach no one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="DE-FIELD-CHECK", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class DEFIELDCHECK
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' DEFIELDCHECK pairs a conv byte with a DEFIELDCONTROL. As a value type, convField
        ''' defaults to 0 and is always written, so an unset conv still appears as conv 0 in the
        ''' XML.
        ''' </summary>
        Private convField As Byte
        
        ''' <summary>
        ''' valueField starts as Nothing. Its XmlElement has no IsNullable, so a Nothing value is
        ''' left out of the output, and a missing value element leaves this field Nothing after
        ''' reading.
        ''' </summary>
        Private valueField As DEFIELDCONTROL
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property conv() As Byte
            Get
                Return Me.convField
            End Get
            Set
                Me.convField = value
                Me.RaisePropertyChanged("conv")
            End Set
        End Property
        
        ''' <summary>
        ''' The element takes the property name value, and its content is the DEFIELDCONTROL's own
        ''' range elements in their Order sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property value() As DEFIELDCONTROL
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the shared event with the given name; it is safe to call with no subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="DE-FIELD", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class DEFIELD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' DEFIELD has six value-type scalars, so each is always present in the output, even when
        ''' left at 0. rowField and colField are UShort, so each accepts 0 to 65535.
        ''' </summary>
        Private rowField As UShort
        
        Private colField As UShort
        
        ''' <summary>
        ''' typeField is a Byte, so XML text above 255 or below 0 fails deserialization.
        ''' </summary>
        Private typeField As Byte
        
        ''' <summary>
        ''' This myIdField is a Byte, unlike the Short myIdField of USERINPTAB, so the two
        ''' identifiers cover different ranges.
        ''' </summary>
        Private myIdField As Byte
        
        ''' <summary>
        ''' sizeField and disSizeField are stored independently, and nothing here derives one from
        ''' the other or checks their relation.
        ''' </summary>
        Private sizeField As UShort
        
        Private disSizeField As UShort
        
        ''' <summary>
        ''' checkField is Nothing by default. When it is Nothing the check element is omitted rather
        ''' than written as nil.
        ''' </summary>
        Private checkField As DEFIELDCHECK
        
        ''' <summary>
        ''' Orders 0 to 6 fix the written sequence row, col, type, myId, size, disSize, check. Once
        ''' any member of a type uses Order, XmlSerializer requires an Order on every serialized
        ''' member, so a new property here needs its own value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property row() As UShort
            Get
                Return Me.rowField
            End Get
            Set
                Me.rowField = value
                Me.RaisePropertyChanged("row")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property col() As UShort
            Get
                Return Me.colField
            End Get
            Set
                Me.colField = value
                Me.RaisePropertyChanged("col")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property type() As Byte
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("type")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property myId() As Byte
            Get
                Return Me.myIdField
            End Get
            Set
                Me.myIdField = value
                Me.RaisePropertyChanged("myId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property size() As UShort
            Get
                Return Me.sizeField
            End Get
            Set
                Me.sizeField = value
                Me.RaisePropertyChanged("size")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property disSize() As UShort
            Get
                Return Me.disSizeField
            End Get
            Set
                Me.disSizeField = value
                Me.RaisePropertyChanged("disSize")
            End Set
        End Property
        
        ''' <summary>
        ''' check holds the optional DEFIELDCHECK that nests this field's conv byte and control
        ''' ranges.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property check() As DEFIELDCHECK
            Get
                Return Me.checkField
            End Get
            Set
                Me.checkField = value
                Me.RaisePropertyChanged("check")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same event helper as in the other classes; each class raises only its own event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="DE-KEY", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class DEKEY
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' DEKEY holds six optional byte sequences, each written as one base64 element named after
        ''' its property. All start as Nothing, which serializes as a nil element because IsNullable
        ''' is true.
        ''' </summary>
        Private abortField() As Byte
        
        Private confirm1Field() As Byte
        
        Private confirm2Field() As Byte
        
        Private confirm3Field() As Byte
        
        Private resetField() As Byte
        
        Private incresField() As Byte
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=0)>  _
        Public Property abort() As Byte()
            Get
                Return Me.abortField
            End Get
            Set
                Me.abortField = value
                Me.RaisePropertyChanged("abort")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=1)>  _
        Public Property confirm1() As Byte()
            Get
                Return Me.confirm1Field
            End Get
            Set
                Me.confirm1Field = value
                Me.RaisePropertyChanged("confirm1")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
        Public Property confirm2() As Byte()
            Get
                Return Me.confirm2Field
            End Get
            Set
                Me.confirm2Field = value
                Me.RaisePropertyChanged("confirm2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=3)>  _
        Public Property confirm3() As Byte()
            Get
                Return Me.confirm3Field
            End Get
            Set
                Me.confirm3Field = value
                Me.RaisePropertyChanged("confirm3")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=4)>  _
        Public Property reset() As Byte()
            Get
                Return Me.resetField
            End Get
            Set
                Me.resetField = value
                Me.RaisePropertyChanged("reset")
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit name makes the XML element inc-res, not incres, so documents must use the
        ''' hyphenated form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("inc-res", DataType:="base64Binary", IsNullable:=true, Order:=5)>  _
        Public Property incres() As Byte()
            Get
                Return Me.incresField
            End Get
            Set
                Me.incresField = value
                Me.RaisePropertyChanged("incres")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="USER-INP-TAB", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class USERINPTAB
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' USERINPTAB's myIdField is a signed Short, so it accepts negative identifiers from -32768
        ''' upward.
        ''' </summary>
        Private myIdField As Short
        
        ''' <summary>
        ''' iniRowField, iniColField, totRowField and totColField are Bytes limited to 0 to 255. The
        ''' class never relates them to each other or to any DEFIELD row or col.
        ''' </summary>
        Private iniRowField As Byte
        
        Private iniColField As Byte
        
        Private totRowField As Byte
        
        Private totColField As Byte
        
        ''' <summary>
        ''' myTypeField is kept as a raw byte; this class attaches no meaning to its values.
        ''' </summary>
        Private myTypeField As Byte
        
        ''' <summary>
        ''' helpField is an optional byte array carried as base64 text in the help element.
        ''' </summary>
        Private helpField() As Byte
        
        ''' <summary>
        ''' totFrameField and totFieldField are stored apart from the frm and fld arrays. No code
        ''' here derives one from the other, so code that changes an array must also set the
        ''' matching value itself if the two are to agree.
        ''' </summary>
        Private totFrameField As Byte
        
        Private totFieldField As Byte
        
        ''' <summary>
        ''' keyField nests a DEKEY, omitted from output while it is Nothing.
        ''' </summary>
        Private keyField As DEKEY
        
        ''' <summary>
        ''' fldField holds the DEFIELD entries, each serialized as an item element inside fld.
        ''' </summary>
        Private fldField() As DEFIELD
        
        ''' <summary>
        ''' frmField holds DEFRAME entries, likewise written as item elements inside frm.
        ''' </summary>
        Private frmField() As DEFRAME
        
        ''' <summary>
        ''' strDef1Field through strDef8Field are eight independent optional byte arrays, serialized
        ''' at Orders 12 to 19 in numeric order.
        ''' </summary>
        Private strDef1Field() As Byte
        
        Private strDef2Field() As Byte
        
        Private strDef3Field() As Byte
        
        Private strDef4Field() As Byte
        
        Private strDef5Field() As Byte
        
        Private strDef6Field() As Byte
        
        Private strDef7Field() As Byte
        
        Private strDef8Field() As Byte
        
        ''' <summary>
        ''' decoloruses ULong items, each written as decimal text inside the de-color element.
        ''' </summary>
        Private decolorField() As ULong
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property myId() As Short
            Get
                Return Me.myIdField
            End Get
            Set
                Me.myIdField = value
                Me.RaisePropertyChanged("myId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property iniRow() As Byte
            Get
                Return Me.iniRowField
            End Get
            Set
                Me.iniRowField = value
                Me.RaisePropertyChanged("iniRow")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property iniCol() As Byte
            Get
                Return Me.iniColField
            End Get
            Set
                Me.iniColField = value
                Me.RaisePropertyChanged("iniCol")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property totRow() As Byte
            Get
                Return Me.totRowField
            End Get
            Set
                Me.totRowField = value
                Me.RaisePropertyChanged("totRow")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property totCol() As Byte
            Get
                Return Me.totColField
            End Get
            Set
                Me.totColField = value
                Me.RaisePropertyChanged("totCol")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property myType() As Byte
            Get
                Return Me.myTypeField
            End Get
            Set
                Me.myTypeField = value
                Me.RaisePropertyChanged("myType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=6)>  _
        Public Property help() As Byte()
            Get
                Return Me.helpField
            End Get
            Set
                Me.helpField = value
                Me.RaisePropertyChanged("help")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property totFrame() As Byte
            Get
                Return Me.totFrameField
            End Get
            Set
                Me.totFrameField = value
                Me.RaisePropertyChanged("totFrame")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property totField() As Byte
            Get
                Return Me.totFieldField
            End Get
            Set
                Me.totFieldField = value
                Me.RaisePropertyChanged("totField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property key() As DEKEY
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
                Me.RaisePropertyChanged("key")
            End Set
        End Property
        
        ''' <summary>
        ''' Without an explicit name, the array element takes the property name fld. For example,
        ''' two entries give fld containing two item elements, each holding a full DEFIELD element
        ''' sequence. A Nothing array is written as a nil fld element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=10),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property fld() As DEFIELD()
            Get
                Return Me.fldField
            End Get
            Set
                Me.fldField = value
                Me.RaisePropertyChanged("fld")
            End Set
        End Property
        
        ''' <summary>
        ''' Same layout as fld, producing a frm element with one item child per DEFRAME.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=11),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property frm() As DEFRAME()
            Get
                Return Me.frmField
            End Get
            Set
                Me.frmField = value
                Me.RaisePropertyChanged("frm")
            End Set
        End Property
        
        ''' <summary>
        ''' strDef1 through strDef8 each raise PropertyChanged with their own property name, so a
        ''' listener can tell which of the eight changed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=12)>  _
        Public Property strDef1() As Byte()
            Get
                Return Me.strDef1Field
            End Get
            Set
                Me.strDef1Field = value
                Me.RaisePropertyChanged("strDef1")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=13)>  _
        Public Property strDef2() As Byte()
            Get
                Return Me.strDef2Field
            End Get
            Set
                Me.strDef2Field = value
                Me.RaisePropertyChanged("strDef2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=14)>  _
        Public Property strDef3() As Byte()
            Get
                Return Me.strDef3Field
            End Get
            Set
                Me.strDef3Field = value
                Me.RaisePropertyChanged("strDef3")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=15)>  _
        Public Property strDef4() As Byte()
            Get
                Return Me.strDef4Field
            End Get
            Set
                Me.strDef4Field = value
                Me.RaisePropertyChanged("strDef4")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=16)>  _
        Public Property strDef5() As Byte()
            Get
                Return Me.strDef5Field
            End Get
            Set
                Me.strDef5Field = value
                Me.RaisePropertyChanged("strDef5")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=17)>  _
        Public Property strDef6() As Byte()
            Get
                Return Me.strDef6Field
            End Get
            Set
                Me.strDef6Field = value
                Me.RaisePropertyChanged("strDef6")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=18)>  _
        Public Property strDef7() As Byte()
            Get
                Return Me.strDef7Field
            End Get
            Set
                Me.strDef7Field = value
                Me.RaisePropertyChanged("strDef7")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=19)>  _
        Public Property strDef8() As Byte()
            Get
                Return Me.strDef8Field
            End Get
            Set
                Me.strDef8Field = value
                Me.RaisePropertyChanged("strDef8")
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit name de-color differs from the property name. A zero-length array yields an
        ''' empty de-color element with no item children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("de-color", IsNullable:=true, Order:=20),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property decolor() As ULong()
            Get
                Return Me.decolorField
            End Get
            Set
                Me.decolorField = value
                Me.RaisePropertyChanged("decolor")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from the events of the nested DEKEY, DEFIELD and DEFRAME objects,
        ''' so changes inside those objects do not raise it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="INPUT-INFO", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class INPUTINFO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' INPUTINFO wraps one table. Its Process element keeps the capital P of the property name,
        ''' and XML element names are case-sensitive, so a lowercase process element would not bind.
        ''' </summary>
        Private processField As UShort
        
        ''' <summary>
        ''' isInInputField is a Byte, not a Boolean, so it is written as a number such as 1, and any
        ''' value from 0 to 255 is accepted on reading.
        ''' </summary>
        Private isInInputField As Byte
        
        ''' <summary>
        ''' dataField starts as Nothing, and the Data element is then omitted from the output.
        ''' </summary>
        Private dataField As USERINPTAB
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Process() As UShort
            Get
                Return Me.processField
            End Get
            Set
                Me.processField = value
                Me.RaisePropertyChanged("Process")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property isInInput() As Byte
            Get
                Return Me.isInInputField
            End Get
            Set
                Me.isInInputField = value
                Me.RaisePropertyChanged("isInInput")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a new USERINPTAB raises Data here, but later edits inside that table raise
        ''' only the table's own event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Data() As USERINPTAB
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by the three setters above, with the same no-subscriber behaviour as the other
        ''' classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
