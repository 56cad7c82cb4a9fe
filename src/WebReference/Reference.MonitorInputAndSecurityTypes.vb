' Defines data classes that the XmlSerializer maps to and from XML types in a urn namespace. They
' cover two monitoring records (MONENTEMOVI, MONDRYRUN), variable and custom-event descriptors, a
' USERINPTAB structure with its fields, frames and keys, security data, I/O remapping entries and
' marker information. Every property only reads or writes one private field, with no validation,
' copying or events. The containment chain is INPUTINFO to USERINPTAB to DEKEY, DEFIELD and
' DEFRAME; DEFIELD to DEFIELDCHECK to DEFIELDCONTROL; MONDRYRUN to statements; SECURDATA to LEVEL
' items and one SECUR. With Option Strict Off, narrowing assignments compile but can still fail at
' run time.
Option Strict Off
Option Explicit On
Imports System.Xml.Serialization
Imports System.Diagnostics

Namespace WebReference
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="MON-ENTEMOVI", [Namespace]:="urn:OPENcontrol")>  _
Public Class MONENTEMOVI
    
    ''' <summary>
    ''' Unsigned 64-bit, mapped by the serializer to xs:unsignedLong. Assigning a negative Long at
    ''' run time raises OverflowException instead of wrapping, so -1 cannot be stored as a sentinel.
    ''' </summary>
    Private contEntiField As ULong
    
    ''' <summary>
    ''' UShort accepts 0 to 65535. The same name and type recur in MONDRYRUN, but the two classes
    ''' share no base type, so code that moves data between them must copy each property by hand.
    ''' </summary>
    Private procesIdField As UShort
    
    ''' <summary>
    ''' A Byte holds only 0 to 255. Because Option Strict is Off, an Integer such as 300 assigned
    ''' here compiles, but the implicit conversion throws OverflowException when the line runs.
    ''' </summary>
    Private umField As Byte
    
    Private movTypeField As Byte
    
    Private gmodeField As Byte
    
    Private orarioField As Byte
    
    ''' <summary>
    ''' This is the only signed 8-bit field in the class, covering -128 to 127. It serializes as
    ''' xs:byte, whereas the Byte fields around it serialize as xs:unsignedByte, so a value of 200
    ''' fits those but not this one.
    ''' </summary>
    Private stopEndMovField As SByte
    
    ''' <summary>
    ''' Written as base64 text inside a single AxName element rather than as item children. For
    ''' example, the three bytes 65, 66 and 67 become the four characters QUJD. A Nothing array
    ''' produces a nil element.
    ''' </summary>
    Private axNameField() As Byte
    
    ''' <summary>
    ''' Serialized as a Piniziale wrapper with one "item" child per Double. The class fixes no
    ''' length, so an array of any size, including zero, round-trips unchanged.
    ''' </summary>
    Private pinizialeField() As Double
    
    Private pfinaleField() As Double
    
    Private centroField() As Double
    
    ''' <summary>
    ''' A Double value type has no unset state, so it is always written out. An unassigned field
    ''' goes out as 0 and cannot be told apart from a real zero on the receiving side.
    ''' </summary>
    Private helicStepField As Double
    
    Private versoreOrtogField() As Double
    
    Private rTVField() As Double
    
    ''' <summary>
    ''' Plain Double with the same always-written behaviour as the other scalar doubles. Nothing in
    ''' the class relates it to the array fields.
    ''' </summary>
    Private bRKField As Double
    
    Private tbeginField As Double
    
    Private tmovField As Double
    
    Private tendField As Double
    
    ''' <summary>
    ''' Also an unsigned 64-bit value. The class accepts any value in range and does not compare it
    ''' with ContEnti.
    ''' </summary>
    Private lineMainField As ULong
    
    '''<remarks/>
    Public Property ContEnti() As ULong
        Get
            Return Me.contEntiField
        End Get
        Set
            Me.contEntiField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProcesId() As UShort
        Get
            Return Me.procesIdField
        End Get
        Set
            Me.procesIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property um() As Byte
        Get
            Return Me.umField
        End Get
        Set
            Me.umField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MovType() As Byte
        Get
            Return Me.movTypeField
        End Get
        Set
            Me.movTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Gmode() As Byte
        Get
            Return Me.gmodeField
        End Get
        Set
            Me.gmodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Orario() As Byte
        Get
            Return Me.orarioField
        End Get
        Set
            Me.orarioField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StopEndMov() As SByte
        Get
            Return Me.stopEndMovField
        End Get
        Set
            Me.stopEndMovField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property AxName() As Byte()
        Get
            ' Returns the stored reference itself, so a caller that modifies the returned bytes
            ' changes what this object serializes next.
            Return Me.axNameField
        End Get
        Set
            Me.axNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property Piniziale() As Double()
        Get
            Return Me.pinizialeField
        End Get
        Set
            ' Keeps the caller's array reference without copying. Later edits through either
            ' reference show up in both places, and no element count is checked.
            Me.pinizialeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property Pfinale() As Double()
        Get
            Return Me.pfinaleField
        End Get
        Set
            Me.pfinaleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property Centro() As Double()
        Get
            Return Me.centroField
        End Get
        Set
            Me.centroField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HelicStep() As Double
        Get
            ' The getter returns 0 until a value is set, because the field starts at the Double
            ' default.
            Return Me.helicStepField
        End Get
        Set
            Me.helicStepField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property VersoreOrtog() As Double()
        Get
            Return Me.versoreOrtogField
        End Get
        Set
            Me.versoreOrtogField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property RTV() As Double()
        Get
            ' Returns Nothing until set. On serialization that null becomes an element marked
            ' xsi:nil="true" because of IsNullable:=true, rather than being omitted.
            Return Me.rTVField
        End Get
        Set
            Me.rTVField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BRK() As Double
        Get
            Return Me.bRKField
        End Get
        Set
            Me.bRKField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Tbegin() As Double
        Get
            Return Me.tbeginField
        End Get
        Set
            Me.tbeginField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Tmov() As Double
        Get
            Return Me.tmovField
        End Get
        Set
            Me.tmovField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Tend() As Double
        Get
            Return Me.tendField
        End Get
        Set
            Me.tendField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LineMain() As ULong
        Get
            ' Straight pass-through read. There is no lazy computation or range check on this
            ' value.
            Return Me.lineMainField
        End Get
        Set
            Me.lineMainField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="statement-s", [Namespace]:="urn:OPENcontrol")>  _
Public Class statements
    
    ''' <summary>
    ''' Byte range 0 to 255. Serialized as xs:unsignedByte under the statement-s type name declared
    ''' on the class.
    ''' </summary>
    Private blkStatusField As Byte
    
    ''' <summary>
    ''' The Byte type caps this count at 255. No code here ties it to the number or length of the
    ''' Block strings, so keeping them consistent is up to the caller.
    ''' </summary>
    Private numCharField As Byte
    
    ''' <summary>
    ''' Each string becomes an "item" child of the Block wrapper. Because the item attribute sets
    ''' IsNullable:=False, Nothing entries inside the array are skipped instead of being written as
    ''' nil.
    ''' </summary>
    Private blockField() As String
    
    '''<remarks/>
    Public Property BlkStatus() As Byte
        Get
            Return Me.blkStatusField
        End Get
        Set
            Me.blkStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NumChar() As Byte
        Get
            Return Me.numCharField
        End Get
        Set
            Me.numCharField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property Block() As String()
        Get
            Return Me.blockField
        End Get
        Set
            ' Replaces the whole array reference. Assigning Nothing makes the Block element
            ' serialize as nil.
            Me.blockField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="MON-DRYRUN", [Namespace]:="urn:OPENcontrol")>  _
Public Class MONDRYRUN
    
    ''' <summary>
    ''' Same UShort range as MONENTEMOVI.ProcesId. The two classes are unrelated types in this code.
    ''' </summary>
    Private procesIdField As UShort
    
    ''' <summary>
    ''' A nested statements object, serialized as a child Statement element. Because this property
    ''' sets no IsNullable, a Nothing value makes the serializer omit the element entirely rather
    ''' than writing nil.
    ''' </summary>
    Private statementField As statements
    
    Private umField As Byte
    
    ''' <summary>
    ''' An array of strings written as item children. A Nothing entry is dropped on output, since
    ''' items are declared non-nullable.
    ''' </summary>
    Private actualToolField() As String
    
    ''' <summary>
    ''' UShort is kept separate from the ActualTool strings. Nothing here links the two.
    ''' </summary>
    Private actualToolOffField As UShort
    
    Private movTypeField As Byte
    
    Private gmodeField As Byte
    
    Private orarioField As Byte
    
    ''' <summary>
    ''' Uses the same item-wrapper layout as Pfinale and Centro. Readers must not assume the three
    ''' arrays have equal length, because no code enforces it.
    ''' </summary>
    Private visualPntField() As Double
    
    Private pfinaleField() As Double
    
    Private centroField() As Double
    
    Private helicStepField As Double
    
    ''' <summary>
    ''' Uses the same base64 encoding as MONENTEMOVI.AxName. In this class it is the last property,
    ''' and it carries the same null-to-nil rule.
    ''' </summary>
    Private axNameField() As Byte
    
    '''<remarks/>
    Public Property ProcesId() As UShort
        Get
            Return Me.procesIdField
        End Get
        Set
            Me.procesIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Statement() As statements
        Get
            ' Returns the live nested object, so callers that change its fields modify this record
            ' directly.
            Return Me.statementField
        End Get
        Set
            ' Stores the reference as given. Sharing one statements instance between several
            ' MONDRYRUN objects makes edits appear in all of them.
            Me.statementField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property um() As Byte
        Get
            Return Me.umField
        End Get
        Set
            Me.umField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property ActualTool() As String()
        Get
            ' Returns Nothing when no tools were received or set. Callers should test for that
            ' before indexing.
            Return Me.actualToolField
        End Get
        Set
            Me.actualToolField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ActualToolOff() As UShort
        Get
            Return Me.actualToolOffField
        End Get
        Set
            Me.actualToolOffField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MovType() As Byte
        Get
            Return Me.movTypeField
        End Get
        Set
            Me.movTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Gmode() As Byte
        Get
            Return Me.gmodeField
        End Get
        Set
            Me.gmodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Orario() As Byte
        Get
            Return Me.orarioField
        End Get
        Set
            Me.orarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property VisualPnt() As Double()
        Get
            ' Returns the stored array of doubles without any defensive copy.
            Return Me.visualPntField
        End Get
        Set
            Me.visualPntField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property Pfinale() As Double()
        Get
            Return Me.pfinaleField
        End Get
        Set
            Me.pfinaleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property Centro() As Double()
        Get
            Return Me.centroField
        End Get
        Set
            Me.centroField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HelicStep() As Double
        Get
            ' Defaults to 0 and is always serialized, like the other Double scalars.
            Return Me.helicStepField
        End Get
        Set
            Me.helicStepField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property AxName() As Byte()
        Get
            Return Me.axNameField
        End Get
        Set
            Me.axNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="MON-VAR-DESCR", [Namespace]:="urn:OPENcontrol")>  _
Public Class MONVARDESCR
    
    ''' <summary>
    ''' Backs the bracketed [Class] property. The brackets are needed because Class is a Visual
    ''' Basic keyword, while the XML element is still named Class.
    ''' </summary>
    Private classField As UShort
    
    Private subClassField As UShort
    
    Private deviceIDField As UShort
    
    ''' <summary>
    ''' Each of these identifier fields is a UShort in the range 0 to 65535. The serializer writes
    ''' them as xs:unsignedShort.
    ''' </summary>
    Private codeField As UShort
    
    Private addressField As UShort
    
    Private signalField As UShort
    
    ''' <summary>
    ''' The only non-integer member of MONVARDESCR. It is always written, with 0 by default.
    ''' </summary>
    Private samplingPeriodField As Double
    
    '''<remarks/>
    Public Property [Class]() As UShort
        Get
            ' Reading [Class] returns the UShort field. Callers outside the class must also write
            ' the name as obj.[Class] or obj.Class through member access.
            Return Me.classField
        End Get
        Set
            Me.classField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubClass() As UShort
        Get
            Return Me.subClassField
        End Get
        Set
            Me.subClassField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DeviceID() As UShort
        Get
            Return Me.deviceIDField
        End Get
        Set
            Me.deviceIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Code() As UShort
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Address() As UShort
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Signal() As UShort
        Get
            Return Me.signalField
        End Get
        Set
            Me.signalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SamplingPeriod() As Double
        Get
            Return Me.samplingPeriodField
        End Get
        Set
            Me.samplingPeriodField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Public Class MONCUSTOMEVENTINFO
    
    ''' <summary>
    ''' This class's XmlType attribute gives no TypeName, so its XML type name is the class name
    ''' itself.
    ''' </summary>
    Private idField As UShort
    
    Private typeField As UShort
    
    ''' <summary>
    ''' The only string field here. IsNullable:=true on the property turns a Nothing name into a nil
    ''' element instead of leaving the element out.
    ''' </summary>
    Private nameField As String
    
    '''<remarks/>
    Public Property ID() As UShort
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Type() As UShort
        Get
            ' The Type property name hides nothing from Object, but code that calls GetType() on
            ' an instance must not confuse it with this UShort property.
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="DE-FRAME", [Namespace]:="urn:OPENcontrol")>  _
Public Class DEFRAME
    
    ''' <summary>
    ''' A row and column pair, both UShort. No bounds are checked against any container size.
    ''' </summary>
    Private rowField As UShort
    
    Private colField As UShort
    
    ''' <summary>
    ''' No code compares len with the length of the text array. A len of 10 paired with a 4-byte
    ''' text is accepted as is.
    ''' </summary>
    Private lenField As UShort
    
    ''' <summary>
    ''' Raw bytes written as base64. Their character encoding is not defined in this class.
    ''' </summary>
    Private textField() As Byte
    
    '''<remarks/>
    Public Property row() As UShort
        Get
            Return Me.rowField
        End Get
        Set
            Me.rowField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property col() As UShort
        Get
            Return Me.colField
        End Get
        Set
            Me.colField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property len() As UShort
        Get
            ' Returns the stored count unchanged. It is not computed from text.
            Return Me.lenField
        End Get
        Set
            Me.lenField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property text() As Byte()
        Get
            Return Me.textField
        End Get
        Set
            Me.textField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="DE-FIELD-CONTROL", [Namespace]:="urn:OPENcontrol")>  _
Public Class DEFIELDCONTROL
    
    ''' <summary>
    ''' The XmlElement attribute renames this property to str-match on the wire, because a Visual
    ''' Basic identifier cannot contain a hyphen.
    ''' </summary>
    Private strmatchField() As Byte
    
    ''' <summary>
    ''' Unlike the other range fields, this Byte array is written as one base64 element named
    ''' range-byte, not as item children.
    ''' </summary>
    Private rangebyteField() As Byte
    
    ''' <summary>
    ''' Short items map to xs:short, a signed type from -32768 to 32767, inside a range-int wrapper.
    ''' </summary>
    Private rangeintField() As Short
    
    ''' <summary>
    ''' Long is signed 64-bit (xs:long). Compare rangeulong, which is unsigned and cannot hold
    ''' negatives.
    ''' </summary>
    Private rangelongField() As Long
    
    Private rangeuintField() As UShort
    
    Private rangeulongField() As ULong
    
    ''' <summary>
    ''' Although named float, this is a Double array just like rangedouble. Both carry full double
    ''' precision, and only their element names differ.
    ''' </summary>
    Private rangefloatField() As Double
    
    Private rangedoubleField() As Double
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("str-match", DataType:="base64Binary", IsNullable:=true)>  _
    Public Property strmatch() As Byte()
        Get
            ' Returns the raw byte array. Any comparison logic using it lives outside this class.
            Return Me.strmatchField
        End Get
        Set
            Me.strmatchField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("range-byte", DataType:="base64Binary", IsNullable:=true)>  _
    Public Property rangebyte() As Byte()
        Get
            Return Me.rangebyteField
        End Get
        Set
            Me.rangebyteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("range-int", IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property rangeint() As Short()
        Get
            Return Me.rangeintField
        End Get
        Set
            Me.rangeintField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("range-long", IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property rangelong() As Long()
        Get
            Return Me.rangelongField
        End Get
        Set
            Me.rangelongField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("range-uint", IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property rangeuint() As UShort()
        Get
            Return Me.rangeuintField
        End Get
        Set
            Me.rangeuintField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("range-ulong", IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property rangeulong() As ULong()
        Get
            ' ULong items reject negative values at assignment time, with OverflowException under
            ' the default checked conversions.
            Return Me.rangeulongField
        End Get
        Set
            Me.rangeulongField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("range-float", IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property rangefloat() As Double()
        Get
            Return Me.rangefloatField
        End Get
        Set
            Me.rangefloatField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("range-double", IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property rangedouble() As Double()
        Get
            Return Me.rangedoubleField
        End Get
        Set
            Me.rangedoubleField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="DE-FIELD-CHECK", [Namespace]:="urn:OPENcontrol")>  _
Public Class DEFIELDCHECK
    
    ''' <summary>
    ''' A Byte code kept next to the nested control. Its meaning is not interpreted anywhere in this
    ''' class.
    ''' </summary>
    Private convField As Byte
    
    ''' <summary>
    ''' The nested DEFIELDCONTROL. It is reached from DEFIELD through check, so
    ''' field.check.value.rangeint must be null-tested at each step.
    ''' </summary>
    Private valueField As DEFIELDCONTROL
    
    '''<remarks/>
    Public Property conv() As Byte
        Get
            Return Me.convField
        End Get
        Set
            Me.convField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property value() As DEFIELDCONTROL
        Get
            Return Me.valueField
        End Get
        Set
            ' Inside Set, the name value refers to the implicit setter parameter, which shadows
            ' the property of the same name. This line therefore stores the incoming object
            ' instead of re-reading the property.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="DE-FIELD", [Namespace]:="urn:OPENcontrol")>  _
Public Class DEFIELD
    
    Private rowField As UShort
    
    Private colField As UShort
    
    ''' <summary>
    ''' A Byte type code stored verbatim. The serializer writes the element as type, matching the
    ''' property name.
    ''' </summary>
    Private typeField As Byte
    
    ''' <summary>
    ''' Byte-sized identifier from 0 to 255, whereas USERINPTAB.myId is a signed Short with a
    ''' different range.
    ''' </summary>
    Private myIdField As Byte
    
    ''' <summary>
    ''' size and disSize are separate UShorts. No code here requires one to be at most the other.
    ''' </summary>
    Private sizeField As UShort
    
    Private disSizeField As UShort
    
    ''' <summary>
    ''' Holds the check object for this field. It is omitted from the XML when Nothing, because the
    ''' property declares no IsNullable.
    ''' </summary>
    Private checkField As DEFIELDCHECK
    
    '''<remarks/>
    Public Property row() As UShort
        Get
            Return Me.rowField
        End Get
        Set
            Me.rowField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property col() As UShort
        Get
            Return Me.colField
        End Get
        Set
            Me.colField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property type() As Byte
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property myId() As Byte
        Get
            Return Me.myIdField
        End Get
        Set
            Me.myIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property size() As UShort
        Get
            Return Me.sizeField
        End Get
        Set
            Me.sizeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property disSize() As UShort
        Get
            Return Me.disSizeField
        End Get
        Set
            Me.disSizeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property check() As DEFIELDCHECK
        Get
            ' Returns the shared nested instance. Changing its value alters this field's check
            ' directly.
            Return Me.checkField
        End Get
        Set
            Me.checkField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="DE-KEY", [Namespace]:="urn:OPENcontrol")>  _
Public Class DEKEY
    
    ''' <summary>
    ''' Each DEKEY member is a separate nullable byte array written as base64. A Nothing member
    ''' becomes a nil element.
    ''' </summary>
    Private abortField() As Byte
    
    Private confirm1Field() As Byte
    
    Private confirm2Field() As Byte
    
    Private confirm3Field() As Byte
    
    Private resetField() As Byte
    
    ''' <summary>
    ''' Its XML element is named inc-res, taken from the attribute rather than the property name.
    ''' </summary>
    Private incresField() As Byte
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property abort() As Byte()
        Get
            Return Me.abortField
        End Get
        Set
            Me.abortField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property confirm1() As Byte()
        Get
            Return Me.confirm1Field
        End Get
        Set
            Me.confirm1Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property confirm2() As Byte()
        Get
            Return Me.confirm2Field
        End Get
        Set
            Me.confirm2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property confirm3() As Byte()
        Get
            Return Me.confirm3Field
        End Get
        Set
            Me.confirm3Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property reset() As Byte()
        Get
            Return Me.resetField
        End Get
        Set
            Me.resetField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("inc-res", DataType:="base64Binary", IsNullable:=true)>  _
    Public Property incres() As Byte()
        Get
            ' Plain read of the inc-res bytes, with no decoding.
            Return Me.incresField
        End Get
        Set
            Me.incresField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="USER-INP-TAB", [Namespace]:="urn:OPENcontrol")>  _
Public Class USERINPTAB
    
    ''' <summary>
    ''' A signed 16-bit identifier from -32768 to 32767. It is the only signed integer field in
    ''' USERINPTAB.
    ''' </summary>
    Private myIdField As Short
    
    ''' <summary>
    ''' The iniRow, iniCol, totRow and totCol fields are each one Byte, so a layout dimension above
    ''' 255 cannot be represented.
    ''' </summary>
    Private iniRowField As Byte
    
    Private iniColField As Byte
    
    Private totRowField As Byte
    
    Private totColField As Byte
    
    Private myTypeField As Byte
    
    Private helpField() As Byte
    
    ''' <summary>
    ''' Stored independently of the frm array. Setting totFrame to 3 while frm has 5 entries is
    ''' accepted, and both values serialize as given.
    ''' </summary>
    Private totFrameField As Byte
    
    ''' <summary>
    ''' Like totFrame, this is not derived from or checked against the fld array length.
    ''' </summary>
    Private totFieldField As Byte
    
    Private keyField As DEKEY
    
    ''' <summary>
    ''' Each DEFIELD is written as an item child of type DE-FIELD. A nil wrapper is produced when
    ''' the whole array is Nothing.
    ''' </summary>
    Private fldField() As DEFIELD
    
    ''' <summary>
    ''' The frames array follows the same item-wrapper rules as fld, with type DE-FRAME.
    ''' </summary>
    Private frmField() As DEFRAME
    
    ''' <summary>
    ''' Eight separate base64 properties, strDef1 through strDef8, rather than one array. Code that
    ''' loops over them must name each property.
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
    ''' Unsigned 64-bit items under an element named de-color, as set by the XmlArray attribute.
    ''' </summary>
    Private decolorField() As ULong
    
    '''<remarks/>
    Public Property myId() As Short
        Get
            Return Me.myIdField
        End Get
        Set
            Me.myIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property iniRow() As Byte
        Get
            Return Me.iniRowField
        End Get
        Set
            Me.iniRowField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property iniCol() As Byte
        Get
            Return Me.iniColField
        End Get
        Set
            Me.iniColField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property totRow() As Byte
        Get
            Return Me.totRowField
        End Get
        Set
            Me.totRowField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property totCol() As Byte
        Get
            Return Me.totColField
        End Get
        Set
            Me.totColField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property myType() As Byte
        Get
            Return Me.myTypeField
        End Get
        Set
            Me.myTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property help() As Byte()
        Get
            Return Me.helpField
        End Get
        Set
            Me.helpField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property totFrame() As Byte
        Get
            Return Me.totFrameField
        End Get
        Set
            Me.totFrameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property totField() As Byte
        Get
            Return Me.totFieldField
        End Get
        Set
            Me.totFieldField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property key() As DEKEY
        Get
            Return Me.keyField
        End Get
        Set
            ' Stores the DEKEY reference shared with the caller, with no copy made.
            Me.keyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property fld() As DEFIELD()
        Get
            Return Me.fldField
        End Get
        Set
            Me.fldField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property frm() As DEFRAME()
        Get
            Return Me.frmField
        End Get
        Set
            Me.frmField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property strDef1() As Byte()
        Get
            Return Me.strDef1Field
        End Get
        Set
            Me.strDef1Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property strDef2() As Byte()
        Get
            Return Me.strDef2Field
        End Get
        Set
            Me.strDef2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property strDef3() As Byte()
        Get
            Return Me.strDef3Field
        End Get
        Set
            Me.strDef3Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property strDef4() As Byte()
        Get
            Return Me.strDef4Field
        End Get
        Set
            Me.strDef4Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property strDef5() As Byte()
        Get
            Return Me.strDef5Field
        End Get
        Set
            Me.strDef5Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property strDef6() As Byte()
        Get
            Return Me.strDef6Field
        End Get
        Set
            Me.strDef6Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property strDef7() As Byte()
        Get
            Return Me.strDef7Field
        End Get
        Set
            Me.strDef7Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property strDef8() As Byte()
        Get
            Return Me.strDef8Field
        End Get
        Set
            Me.strDef8Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("de-color", IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property decolor() As ULong()
        Get
            Return Me.decolorField
        End Get
        Set
            ' Replaces the color array reference. Assigning Nothing yields a nil de-color element.
            Me.decolorField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="INPUT-INFO", [Namespace]:="urn:OPENcontrol")>  _
Public Class INPUTINFO
    
    ''' <summary>
    ''' UShort process number written alongside the nested table data.
    ''' </summary>
    Private processField As UShort
    
    ''' <summary>
    ''' Kept as a Byte rather than a Boolean, so any value from 0 to 255 is accepted and round-trips
    ''' unchanged.
    ''' </summary>
    Private isInInputField As Byte
    
    ''' <summary>
    ''' The USERINPTAB payload. It is omitted from output when Nothing, since no IsNullable is
    ''' declared.
    ''' </summary>
    Private dataField As USERINPTAB
    
    '''<remarks/>
    Public Property Process() As UShort
        Get
            Return Me.processField
        End Get
        Set
            Me.processField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property isInInput() As Byte
        Get
            Return Me.isInInputField
        End Get
        Set
            Me.isInInputField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Data() As USERINPTAB
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Public Class SECUR
    
    ''' <summary>
    ''' UShort level value. This class performs no comparison against the LEVEL entries in
    ''' SECURDATA.
    ''' </summary>
    Private securLevelField As UShort
    
    ''' <summary>
    ''' EnabStr and the three key arrays are each written as one base64 element. Nothing becomes
    ''' nil.
    ''' </summary>
    Private enabStrField() As Byte
    
    Private key1Field() As Byte
    
    Private key2Field() As Byte
    
    ''' <summary>
    ''' This is the last of three separately named key arrays. Code handling all of them must
    ''' reference each property by name.
    ''' </summary>
    Private key3Field() As Byte
    
    '''<remarks/>
    Public Property SecurLevel() As UShort
        Get
            Return Me.securLevelField
        End Get
        Set
            Me.securLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property EnabStr() As Byte()
        Get
            Return Me.enabStrField
        End Get
        Set
            Me.enabStrField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property Key1() As Byte()
        Get
            Return Me.key1Field
        End Get
        Set
            Me.key1Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property Key2() As Byte()
        Get
            Return Me.key2Field
        End Get
        Set
            Me.key2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property Key3() As Byte()
        Get
            Return Me.key3Field
        End Get
        Set
            Me.key3Field = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Public Class LEVEL
    
    ''' <summary>
    ''' The LEVEL byte arrays are stored and serialized as raw base64 with no transformation in this
    ''' class.
    ''' </summary>
    Private passwField() As Byte
    
    Private enabStrField() As Byte
    
    ''' <summary>
    ''' Stored independently of Passw and EnabStr, and no length relation is enforced.
    ''' </summary>
    Private ctrlField() As Byte
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property Passw() As Byte()
        Get
            Return Me.passwField
        End Get
        Set
            Me.passwField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property EnabStr() As Byte()
        Get
            Return Me.enabStrField
        End Get
        Set
            Me.enabStrField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property Ctrl() As Byte()
        Get
            Return Me.ctrlField
        End Get
        Set
            Me.ctrlField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="SECUR-DATA", [Namespace]:="urn:OPENcontrol")>  _
Public Class SECURDATA
    
    ''' <summary>
    ''' Each LEVEL is written as an item child. Nothing entries inside the array are skipped because
    ''' items are non-nullable.
    ''' </summary>
    Private levelInfoField() As LEVEL
    
    ''' <summary>
    ''' A single SECUR object, omitted from the XML when Nothing.
    ''' </summary>
    Private securInfoField As SECUR
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property LevelInfo() As LEVEL()
        Get
            Return Me.levelInfoField
        End Get
        Set
            Me.levelInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SecurInfo() As SECUR
        Get
            Return Me.securInfoField
        End Get
        Set
            Me.securInfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Public Class REMAPDEF
    
    ''' <summary>
    ''' REMAPDEF's XmlType gives no TypeName, so the class name is used as the XML type name.
    ''' </summary>
    Private varTypeField As Byte
    
    ''' <summary>
    ''' PhysAddr and LogicAddr are UShort addresses, each paired with a separate Byte bit index. No
    ''' code limits the bit index to a particular width.
    ''' </summary>
    Private physAddrField As UShort
    
    Private physBitField As Byte
    
    Private logicAddrField As UShort
    
    Private logicBitField As Byte
    
    Private modeField As Byte
    
    ''' <summary>
    ''' RiseTime and FallTime are UInteger values from 0 to 4294967295, mapped to xs:unsignedInt.
    ''' </summary>
    Private riseTimeField As UInteger
    
    Private fallTimeField As UInteger
    
    ''' <summary>
    ''' Backs the Value property. In its setter, value again names the implicit parameter rather
    ''' than the property.
    ''' </summary>
    Private valueField As UInteger
    
    Private iOMsgIdField As UInteger
    
    ''' <summary>
    ''' Byte class code, stored without interpretation.
    ''' </summary>
    Private iOClassField As Byte
    
    ''' <summary>
    ''' CurrPhysValue and CurrLogicValue are plain stored UIntegers. Nothing here computes one from
    ''' the other or from the remap settings.
    ''' </summary>
    Private currPhysValueField As UInteger
    
    Private currLogicValueField As UInteger
    
    '''<remarks/>
    Public Property VarType() As Byte
        Get
            Return Me.varTypeField
        End Get
        Set
            Me.varTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PhysAddr() As UShort
        Get
            Return Me.physAddrField
        End Get
        Set
            Me.physAddrField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PhysBit() As Byte
        Get
            Return Me.physBitField
        End Get
        Set
            Me.physBitField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LogicAddr() As UShort
        Get
            Return Me.logicAddrField
        End Get
        Set
            Me.logicAddrField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LogicBit() As Byte
        Get
            Return Me.logicBitField
        End Get
        Set
            Me.logicBitField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Mode() As Byte
        Get
            Return Me.modeField
        End Get
        Set
            Me.modeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RiseTime() As UInteger
        Get
            Return Me.riseTimeField
        End Get
        Set
            Me.riseTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FallTime() As UInteger
        Get
            Return Me.fallTimeField
        End Get
        Set
            Me.fallTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Value() As UInteger
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IOMsgId() As UInteger
        Get
            Return Me.iOMsgIdField
        End Get
        Set
            Me.iOMsgIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IOClass() As Byte
        Get
            Return Me.iOClassField
        End Get
        Set
            Me.iOClassField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CurrPhysValue() As UInteger
        Get
            Return Me.currPhysValueField
        End Get
        Set
            Me.currPhysValueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CurrLogicValue() As UInteger
        Get
            Return Me.currLogicValueField
        End Get
        Set
            Me.currLogicValueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="MARKER-INFO", [Namespace]:="urn:OPENcontrol")>  _
Public Class MARKERINFO
    
    ''' <summary>
    ''' A signed Short count. No code here keeps it equal to the lengths of LineNum, NumBlks,
    ''' MarkerName or PPname.
    ''' </summary>
    Private numberField As Short
    
    ''' <summary>
    ''' UInteger line numbers written as item children.
    ''' </summary>
    Private lineNumField() As UInteger
    
    Private numBlksField() As UInteger
    
    ''' <summary>
    ''' A jagged array in which each inner Byte array becomes one base64 item element. An outer
    ''' Nothing gives a nil MarkerName element.
    ''' </summary>
    Private markerNameField()() As Byte
    
    ''' <summary>
    ''' Uses the same jagged base64 layout as MarkerName. The two arrays are not required to match
    ''' in length.
    ''' </summary>
    Private pPnameField()() As Byte
    
    ''' <summary>
    ''' A single UInteger stored beside the arrays, always serialized with 0 by default.
    ''' </summary>
    Private breakValField As UInteger
    
    '''<remarks/>
    Public Property Number() As Short
        Get
            Return Me.numberField
        End Get
        Set
            Me.numberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property LineNum() As UInteger()
        Get
            Return Me.lineNumField
        End Get
        Set
            Me.lineNumField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property NumBlks() As UInteger()
        Get
            Return Me.numBlksField
        End Get
        Set
            Me.numBlksField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", DataType:="base64Binary", IsNullable:=false)>  _
    Public Property MarkerName() As Byte()()
        Get
            Return Me.markerNameField
        End Get
        Set
            Me.markerNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", DataType:="base64Binary", IsNullable:=false)>  _
    Public Property PPname() As Byte()()
        Get
            Return Me.pPnameField
        End Get
        Set
            ' Stores the outer array reference only. The inner byte arrays stay shared with the
            ' caller.
            Me.pPnameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property breakVal() As UInteger
        Get
            Return Me.breakValField
        End Get
        Set
            Me.breakValField = value
        End Set
    End Property
End Class

End Namespace
