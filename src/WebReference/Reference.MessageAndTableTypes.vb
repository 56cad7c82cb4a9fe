' Plain data holders that XmlSerializer maps to and from the XML types of one shared namespace:
' four message records (MSG-ANOMALY, MSG-LOGS, MSG-ERROR, MSG-EMERGENCY) that each embed a
' SYSTEMTIMECNDEX timestamp, plus records for file, block, status, axis, pocket, magazine, user
' values and offsets. Each class is a Partial Public Class whose properties only read or write one
' private backing field, so no member validates, converts or computes anything. When XmlSerializer
' reads XML it creates an instance and sets these properties, and when it writes XML it reads them
' back. The attributes fix the XML shape: element renames for hyphenated names, base64 text for
' byte arrays, xsi:nil for nullable elements, and wrapped lists of item elements for numeric
' arrays. Instances share no state except references a caller places in more than one object, such
' as one SYSTEMTIMECNDEX assigned to several messages.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="MSG-ANOMALY", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class MSGANOMALY
        
        ''' <summary>
        ''' MSGANOMALY maps to the MSG-ANOMALY XML type and has no Inherits clause, so it shares no
        ''' base type with the other message classes even though they repeat BootID, SystemTime and
        ''' UnIdSeq. XmlSerializer writes the elements in the order the properties are declared, so
        ''' reordering them changes the element order a peer checking against a schema receives.
        ''' UInteger elements accept 0 to 4294967295; a negative or larger number in incoming XML
        ''' makes deserialization fail instead of being clamped.
        ''' </summary>
        Private bootIDField As UInteger
        
        ''' <summary>
        ''' Reference-typed, so a new instance holds Nothing here. Because SystemTime carries no
        ''' IsNullable flag, a Nothing value makes the serializer leave the SystemTime element out
        ''' entirely, and reading XML without that element leaves it Nothing, so callers must check
        ''' for Nothing before reading wYear or any other part.
        ''' </summary>
        Private systemTimeField As SYSTEMTIMECNDEX
        
        ''' <summary>
        ''' Value-typed like BootID, so it is always written, even when never set. A new instance
        ''' sends 0, and reading XML that lacks the element also leaves 0, so an absent element
        ''' cannot be told apart from an explicit 0.
        ''' </summary>
        Private unIdSeqField As UInteger
        
        Private codeErrField As UInteger
        
        Private lineaField As UInteger
        
        ''' <summary>
        ''' Holds the raw bytes of FormatTxt; the property hands out this same array, so changing
        ''' its bytes after reading them changes the message itself, and assigning an array keeps
        ''' the caller's array rather than a copy.
        ''' </summary>
        Private formatTxtField() As Byte
        
        ''' <summary>
        ''' Every accessor in this class is a direct field read or write; DebuggerStepThrough on the
        ''' class makes the debugger step over them when stepping into property calls.
        ''' </summary>
        Public Property BootID() As UInteger
            Get
                Return Me.bootIDField
            End Get
            Set
                Me.bootIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning the same SYSTEMTIMECNDEX instance to several messages shares it, so a later
        ''' change to its fields shows through in every message that holds it.
        ''' </summary>
        Public Property SystemTime() As SYSTEMTIMECNDEX
            Get
                Return Me.systemTimeField
            End Get
            Set
                Me.systemTimeField = value
            End Set
        End Property
        
        Public Property UnIdSeq() As UInteger
            Get
                Return Me.unIdSeqField
            End Get
            Set
                Me.unIdSeqField = value
            End Set
        End Property
        
        ''' <summary>
        ''' VB identifiers cannot contain a hyphen, so this attribute maps the CodeErr property to
        ''' the Code-Err element. Renaming the property leaves the XML unchanged, while editing the
        ''' string changes the element name the peer must accept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Code-Err")>  _
        Public Property CodeErr() As UInteger
            Get
                Return Me.codeErrField
            End Get
            Set
                Me.codeErrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without an XmlElement attribute the element name is the property name exactly as
        ''' spelled, Linea, so renaming the property here silently changes the XML element name.
        ''' </summary>
        Public Property Linea() As UInteger
            Get
                Return Me.lineaField
            End Get
            Set
                Me.lineaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary makes the serializer write the bytes as base64 text: the bytes 1,
        ''' 2, 3 become AQID. IsNullable True means a Nothing array is still written, as an empty
        ''' element with xsi:nil set to true, and reading such an element yields Nothing; a
        ''' zero-length array is written as an empty element without nil and reads back as a
        ''' zero-length array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property FormatTxt() As Byte()
            Get
                Return Me.formatTxtField
            End Get
            Set
                Me.formatTxtField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="SYSTEMTIME-CNDEX", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class SYSTEMTIMECNDEX
        
        ''' <summary>
        ''' SYSTEMTIMECNDEX maps to the SYSTEMTIME-CNDEX type and keeps eight separate UShort parts,
        ''' each 0 to 65535, with no check that they form a real date or time. A value such as
        ''' wMonth 13 or wDay 0 is stored and written unchanged, so a caller that builds a DateTime
        ''' from these parts must check them first, since the DateTime constructor throws
        ''' ArgumentOutOfRangeException for a month of 13.
        ''' </summary>
        Private wYearField As UShort
        
        Private wMonthField As UShort
        
        Private wDayOfWeekField As UShort
        
        Private wDayField As UShort
        
        Private wHourField As UShort
        
        Private wMinuteField As UShort
        
        Private wSecondField As UShort
        
        ''' <summary>
        ''' Nothing limits this to below 1000; 1500 is stored and sent as is, and carrying it into a
        ''' larger unit is left to the caller.
        ''' </summary>
        Private wMillisecondsField As UShort
        
        ''' <summary>
        ''' No element renames exist in this class, so the XML element names are the property names
        ''' with their lowercase w, such as wYear, and element matching on read is case-sensitive.
        ''' </summary>
        Public Property wYear() As UShort
            Get
                Return Me.wYearField
            End Get
            Set
                Me.wYearField = value
            End Set
        End Property
        
        Public Property wMonth() As UShort
            Get
                Return Me.wMonthField
            End Get
            Set
                Me.wMonthField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored independently of wYear, wMonth and wDay; nothing recomputes it or checks that it
        ''' agrees with the date they form.
        ''' </summary>
        Public Property wDayOfWeek() As UShort
            Get
                Return Me.wDayOfWeekField
            End Get
            Set
                Me.wDayOfWeekField = value
            End Set
        End Property
        
        Public Property wDay() As UShort
            Get
                Return Me.wDayField
            End Get
            Set
                Me.wDayField = value
            End Set
        End Property
        
        Public Property wHour() As UShort
            Get
                Return Me.wHourField
            End Get
            Set
                Me.wHourField = value
            End Set
        End Property
        
        Public Property wMinute() As UShort
            Get
                Return Me.wMinuteField
            End Get
            Set
                Me.wMinuteField = value
            End Set
        End Property
        
        Public Property wSecond() As UShort
            Get
                Return Me.wSecondField
            End Get
            Set
                Me.wSecondField = value
            End Set
        End Property
        
        Public Property wMilliseconds() As UShort
            Get
                Return Me.wMillisecondsField
            End Get
            Set
                Me.wMillisecondsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="MSG-LOGS", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class MSGLOGS
        
        ''' <summary>
        ''' MSGLOGS starts with the same three properties as MSGANOMALY but carries CodeLog and
        ''' Errinfo where MSGANOMALY has CodeErr and Linea; with no shared base type, code that
        ''' reads the common fields has to handle each message class on its own.
        ''' </summary>
        Private bootIDField As UInteger
        
        Private systemTimeField As SYSTEMTIMECNDEX
        
        Private unIdSeqField As UInteger
        
        Private codeLogField As UInteger
        
        Private errinfoField As UInteger
        
        ''' <summary>
        ''' Same base64 and xsi:nil handling as FormatTxt in MSGANOMALY; the getter likewise returns
        ''' the stored array itself, not a copy.
        ''' </summary>
        Private formatTxtField() As Byte
        
        Public Property BootID() As UInteger
            Get
                Return Me.bootIDField
            End Get
            Set
                Me.bootIDField = value
            End Set
        End Property
        
        Public Property SystemTime() As SYSTEMTIMECNDEX
            Get
                Return Me.systemTimeField
            End Get
            Set
                Me.systemTimeField = value
            End Set
        End Property
        
        Public Property UnIdSeq() As UInteger
            Get
                Return Me.unIdSeqField
            End Get
            Set
                Me.unIdSeqField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maps CodeLog to the Code-Log element; the property name and the wire name can only drift
        ''' apart through this attribute string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Code-Log")>  _
        Public Property CodeLog() As UInteger
            Get
                Return Me.codeLogField
            End Get
            Set
                Me.codeLogField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is Err-info with a lowercase i, unlike the casing of the property; XML
        ''' names are case-sensitive, so a peer sending Err-Info would not fill this property and it
        ''' would stay 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Err-info")>  _
        Public Property Errinfo() As UInteger
            Get
                Return Me.errinfoField
            End Get
            Set
                Me.errinfoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property FormatTxt() As Byte()
            Get
                Return Me.formatTxtField
            End Get
            Set
                Me.formatTxtField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="MSG-ERROR", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class MSGERROR
        
        ''' <summary>
        ''' MSGERROR maps to MSG-ERROR and, besides the common leading properties and Code-Err, adds
        ''' Process as a Short (-32768 to 32767) and Comando and SubCom as SByte (-128 to 127). A
        ''' value such as 200 in the Comando element falls outside SByte and makes deserialization
        ''' fail, and CSByte(200) in caller code throws OverflowException unless integer overflow
        ''' checks are turned off.
        ''' </summary>
        Private bootIDField As UInteger
        
        Private systemTimeField As SYSTEMTIMECNDEX
        
        Private unIdSeqField As UInteger
        
        Private codeErrField As UInteger
        
        Private processField As Short
        
        ''' <summary>
        ''' Signed byte, so the XML carries text like -5; code that treats it as an unsigned byte
        ''' must convert explicitly.
        ''' </summary>
        Private comandoField As SByte
        
        ''' <summary>
        ''' Same SByte range as Comando; the two are stored and written independently with no check
        ''' between them.
        ''' </summary>
        Private subComField As SByte
        
        Private formatTxtField() As Byte
        
        Public Property BootID() As UInteger
            Get
                Return Me.bootIDField
            End Get
            Set
                Me.bootIDField = value
            End Set
        End Property
        
        Public Property SystemTime() As SYSTEMTIMECNDEX
            Get
                Return Me.systemTimeField
            End Get
            Set
                Me.systemTimeField = value
            End Set
        End Property
        
        Public Property UnIdSeq() As UInteger
            Get
                Return Me.unIdSeqField
            End Get
            Set
                Me.unIdSeqField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Code-Err")>  _
        Public Property CodeErr() As UInteger
            Get
                Return Me.codeErrField
            End Get
            Set
                Me.codeErrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short is signed, so a value above 32767 coming from wider integer code must be
        ''' range-checked before assignment or CShort throws OverflowException.
        ''' </summary>
        Public Property Process() As Short
            Get
                Return Me.processField
            End Get
            Set
                Me.processField = value
            End Set
        End Property
        
        Public Property Comando() As SByte
            Get
                Return Me.comandoField
            End Get
            Set
                Me.comandoField = value
            End Set
        End Property
        
        Public Property SubCom() As SByte
            Get
                Return Me.subComField
            End Get
            Set
                Me.subComField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property FormatTxt() As Byte()
            Get
                Return Me.formatTxtField
            End Get
            Set
                Me.formatTxtField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="MSG-EMERGENCY", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class MSGEMERGENCY
        
        ''' <summary>
        ''' MSGEMERGENCY maps to MSG-EMERGENCY; after the common leading properties and Code-Err it
        ''' carries two Short values, Process and ProcErr, then the base64 FormatTxt. Nothing ties
        ''' ProcErr to Process or to CodeErr; each is read and written on its own.
        ''' </summary>
        Private bootIDField As UInteger
        
        Private systemTimeField As SYSTEMTIMECNDEX
        
        Private unIdSeqField As UInteger
        
        Private codeErrField As UInteger
        
        Private processField As Short
        
        ''' <summary>
        ''' Same signed 16-bit range as Process, -32768 to 32767; the Proc-Err element name comes
        ''' from the attribute on the property.
        ''' </summary>
        Private procErrField As Short
        
        Private formatTxtField() As Byte
        
        Public Property BootID() As UInteger
            Get
                Return Me.bootIDField
            End Get
            Set
                Me.bootIDField = value
            End Set
        End Property
        
        Public Property SystemTime() As SYSTEMTIMECNDEX
            Get
                Return Me.systemTimeField
            End Get
            Set
                Me.systemTimeField = value
            End Set
        End Property
        
        Public Property UnIdSeq() As UInteger
            Get
                Return Me.unIdSeqField
            End Get
            Set
                Me.unIdSeqField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Code-Err")>  _
        Public Property CodeErr() As UInteger
            Get
                Return Me.codeErrField
            End Get
            Set
                Me.codeErrField = value
            End Set
        End Property
        
        Public Property Process() As Short
            Get
                Return Me.processField
            End Get
            Set
                Me.processField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maps ProcErr to the hyphenated Proc-Err element, the same way Code-Err is mapped above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Proc-Err")>  _
        Public Property ProcErr() As Short
            Get
                Return Me.procErrField
            End Get
            Set
                Me.procErrField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property FormatTxt() As Byte()
            Get
                Return Me.formatTxtField
            End Get
            Set
                Me.formatTxtField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="FILE-FIND-DATA", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class FILEFINDDATA
        
        ''' <summary>
        ''' FILEFINDDATA maps to FILE-FIND-DATA. Each Low/High pair is kept as two separate 32-bit
        ''' UIntegers and nothing here joins them. Code that joins a pair into one number must widen
        ''' first, because shifting a UInteger left by 32 in VB masks the count to 0 and returns the
        ''' value unchanged; CULng(1) &lt;&lt; 32 Or 16UL gives 4294967312.
        ''' </summary>
        Private fileAttributesField As UInteger
        
        Private lowDateCreationTimeField As UInteger
        
        Private highDateCreationTimeField As UInteger
        
        Private lowDateLastAccessTimeField As UInteger
        
        Private highDateLastAccessTimeField As UInteger
        
        Private lowDateLastWriteTimeField As UInteger
        
        Private highDateLastWriteTimeField As UInteger
        
        ''' <summary>
        ''' FileSizeHigh is declared before FileSizeLow, the reverse of the date pairs, which put
        ''' Low first; the element order on the wire follows this declaration order.
        ''' </summary>
        Private fileSizeHighField As UInteger
        
        Private fileSizeLowField As UInteger
        
        ''' <summary>
        ''' The only reference-typed field in FILEFINDDATA, so it is Nothing in a new instance while
        ''' every number starts at 0.
        ''' </summary>
        Private fileNameField As String
        
        ''' <summary>
        ''' A single UInteger with no flags enum attached; any bit tests on it are plain integer
        ''' masks done by the caller.
        ''' </summary>
        Public Property FileAttributes() As UInteger
            Get
                Return Me.fileAttributesField
            End Get
            Set
                Me.fileAttributesField = value
            End Set
        End Property
        
        Public Property LowDateCreationTime() As UInteger
            Get
                Return Me.lowDateCreationTimeField
            End Get
            Set
                Me.lowDateCreationTimeField = value
            End Set
        End Property
        
        Public Property HighDateCreationTime() As UInteger
            Get
                Return Me.highDateCreationTimeField
            End Get
            Set
                Me.highDateCreationTimeField = value
            End Set
        End Property
        
        Public Property LowDateLastAccessTime() As UInteger
            Get
                Return Me.lowDateLastAccessTimeField
            End Get
            Set
                Me.lowDateLastAccessTimeField = value
            End Set
        End Property
        
        Public Property HighDateLastAccessTime() As UInteger
            Get
                Return Me.highDateLastAccessTimeField
            End Get
            Set
                Me.highDateLastAccessTimeField = value
            End Set
        End Property
        
        Public Property LowDateLastWriteTime() As UInteger
            Get
                Return Me.lowDateLastWriteTimeField
            End Get
            Set
                Me.lowDateLastWriteTimeField = value
            End Set
        End Property
        
        Public Property HighDateLastWriteTime() As UInteger
            Get
                Return Me.highDateLastWriteTimeField
            End Get
            Set
                Me.highDateLastWriteTimeField = value
            End Set
        End Property
        
        Public Property FileSizeHigh() As UInteger
            Get
                Return Me.fileSizeHighField
            End Get
            Set
                Me.fileSizeHighField = value
            End Set
        End Property
        
        Public Property FileSizeLow() As UInteger
            Get
                Return Me.fileSizeLowField
            End Get
            Set
                Me.fileSizeLowField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable True writes a Nothing name as an element with xsi:nil set to true, so the
        ''' element is always present; an empty string instead writes an empty element and reads
        ''' back as an empty string, keeping the two cases distinct across the round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="ERR-MSG", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class ERRMSG
        
        ''' <summary>
        ''' ERRMSG maps to ERR-MSG and holds four independent strings; none depends on another, so
        ''' Msg2 may be filled while Msg1 is Nothing.
        ''' </summary>
        Private msg1Field As String
        
        Private msg2Field As String
        
        Private msg3Field As String
        
        Private msg4Field As String
        
        ''' <summary>
        ''' Each of the four Msg properties is nullable in the XML, so a Nothing value is sent as an
        ''' xsi:nil element rather than dropped; a reader that wants text must test for Nothing as
        ''' well as for an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Msg1() As String
            Get
                Return Me.msg1Field
            End Get
            Set
                Me.msg1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Msg2() As String
            Get
                Return Me.msg2Field
            End Get
            Set
                Me.msg2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Msg3() As String
            Get
                Return Me.msg3Field
            End Get
            Set
                Me.msg3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Msg4() As String
            Get
                Return Me.msg4Field
            End Get
            Set
                Me.msg4Field = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class GETBLKNUMDATA
        
        ''' <summary>
        ''' GETBLKNUMDATA has an XmlType attribute without a TypeName, so the serializer uses the
        ''' class name itself as the XML type name; renaming the class therefore changes the type
        ''' name in the XML as well as in code.
        ''' </summary>
        Private ppActNumField As UShort
        
        Private mainActBlkField As UInteger
        
        Private sbr1ActBlkField As UInteger
        
        Private sbr2ActBlkField As UInteger
        
        Private sbr3ActBlkField As UInteger
        
        Private sbr4ActBlkField As UInteger
        
        ''' <summary>
        ''' Lowercase pp in the property name becomes the element name ppActNum unchanged, because
        ''' no attribute renames it.
        ''' </summary>
        Public Property ppActNum() As UShort
            Get
                Return Me.ppActNumField
            End Get
            Set
                Me.ppActNumField = value
            End Set
        End Property
        
        Public Property MainActBlk() As UInteger
            Get
                Return Me.mainActBlkField
            End Get
            Set
                Me.mainActBlkField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Sbr1 to Sbr4 values are four fixed properties, not an array, so handling a fifth
        ''' would need a new property and a matching element from the peer; code that loops over
        ''' them has to name each one.
        ''' </summary>
        Public Property Sbr1ActBlk() As UInteger
            Get
                Return Me.sbr1ActBlkField
            End Get
            Set
                Me.sbr1ActBlkField = value
            End Set
        End Property
        
        Public Property Sbr2ActBlk() As UInteger
            Get
                Return Me.sbr2ActBlkField
            End Get
            Set
                Me.sbr2ActBlkField = value
            End Set
        End Property
        
        Public Property Sbr3ActBlk() As UInteger
            Get
                Return Me.sbr3ActBlkField
            End Get
            Set
                Me.sbr3ActBlkField = value
            End Set
        End Property
        
        Public Property Sbr4ActBlk() As UInteger
            Get
                Return Me.sbr4ActBlkField
            End Get
            Set
                Me.sbr4ActBlkField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class PROCDATA
        
        ''' <summary>
        ''' PROCDATA, like GETBLKNUMDATA, takes its XML type name from the class name; its three
        ''' UShort parts range from 0 to 65535 and are stored without any cross-check.
        ''' </summary>
        Private modeField As UShort
        
        Private statusField As UShort
        
        Private subStatusField As UShort
        
        ''' <summary>
        ''' Value-typed, so Mode is always written; 0 is sent both when it was set to 0 and when it
        ''' was never set.
        ''' </summary>
        Public Property Mode() As UShort
            Get
                Return Me.modeField
            End Get
            Set
                Me.modeField = value
            End Set
        End Property
        
        Public Property Status() As UShort
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property SubStatus() As UShort
            Get
                Return Me.subStatusField
            End Get
            Set
                Me.subStatusField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class GETINFO2DATA
        
        ''' <summary>
        ''' GETINFO2DATA mixes UShort, Double, Byte and one UShort array, and takes its XML type
        ''' name from the class name. Only MValue can be Nothing; every other property always has a
        ''' value and is always written.
        ''' </summary>
        Private statusWordField As UShort
        
        ''' <summary>
        ''' Doubles are written through the invariant culture, so 12.5 goes out as 12.5 even where
        ''' the system uses a comma as decimal separator; NaN and infinities are written as NaN, INF
        ''' and -INF.
        ''' </summary>
        Private urpField As Double
        
        Private actToolField As Double
        
        Private actOffsetField As UShort
        
        Private progToolField As Double
        
        Private progOffsetField As UShort
        
        Private mStatusField As UShort
        
        ''' <summary>
        ''' Backing array for MValue; the getter returns this very array, so writing into it changes
        ''' the object, and its length is whatever the XML or the caller supplied.
        ''' </summary>
        Private mValueField() As UShort
        
        Private ax1NameField As Byte
        
        Private ax1OffsetField As Double
        
        Private ax2NameField As Byte
        
        Private ax2OffsetField As Double
        
        Private radiusField As Double
        
        Public Property StatusWord() As UShort
            Get
                Return Me.statusWordField
            End Get
            Set
                Me.statusWordField = value
            End Set
        End Property
        
        Public Property Urp() As Double
            Get
                Return Me.urpField
            End Get
            Set
                Me.urpField = value
            End Set
        End Property
        
        Public Property ActTool() As Double
            Get
                Return Me.actToolField
            End Get
            Set
                Me.actToolField = value
            End Set
        End Property
        
        Public Property ActOffset() As UShort
            Get
                Return Me.actOffsetField
            End Get
            Set
                Me.actOffsetField = value
            End Set
        End Property
        
        Public Property ProgTool() As Double
            Get
                Return Me.progToolField
            End Get
            Set
                Me.progToolField = value
            End Set
        End Property
        
        Public Property ProgOffset() As UShort
            Get
                Return Me.progOffsetField
            End Get
            Set
                Me.progOffsetField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("M-Status")>  _
        Public Property MStatus() As UShort
            Get
                Return Me.mStatusField
            End Get
            Set
                Me.mStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray and XmlArrayItem wrap the list: the values 5 and 7 are written as an M-Value
        ''' element holding two item elements, 5 and 7. A Nothing array is written as M-Value with
        ''' xsi:nil set to true, while a zero-length array gives an M-Value element with no items.
        ''' Nothing links the array length to MStatus.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("M-Value", IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property MValue() As UShort()
            Get
                Return Me.mValueField
            End Get
            Set
                Me.mValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte is serialized as an unsignedByte number, so the element holds decimal text, and a
        ''' value above 255 in incoming XML makes deserialization fail.
        ''' </summary>
        Public Property Ax1Name() As Byte
            Get
                Return Me.ax1NameField
            End Get
            Set
                Me.ax1NameField = value
            End Set
        End Property
        
        Public Property Ax1Offset() As Double
            Get
                Return Me.ax1OffsetField
            End Get
            Set
                Me.ax1OffsetField = value
            End Set
        End Property
        
        Public Property Ax2Name() As Byte
            Get
                Return Me.ax2NameField
            End Get
            Set
                Me.ax2NameField = value
            End Set
        End Property
        
        Public Property Ax2Offset() As Double
            Get
                Return Me.ax2OffsetField
            End Get
            Set
                Me.ax2OffsetField = value
            End Set
        End Property
        
        Public Property Radius() As Double
            Get
                Return Me.radiusField
            End Get
            Set
                Me.radiusField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class GETINFO1DATA
        
        ''' <summary>
        ''' GETINFO1DATA takes its XML type name from the class name. Its properties keep lowercase
        ''' names, and most are mapped to hyphenated element names by XmlElement attributes, while
        ''' status, substatus and free keep their property names as element names. Byte, UShort and
        ''' Double fields are always written; only axsel, mainprogrname and free can be Nothing.
        ''' </summary>
        Private statusField As Byte
        
        Private substatusField As Byte
        
        Private modeselectField As Byte
        
        Private jogdirField As Byte
        
        ''' <summary>
        ''' The four override values speedov, feedov, rapfeedov and manfeedov are separate UShorts
        ''' from 0 to 65535; no upper limit or percentage range is enforced here.
        ''' </summary>
        Private speedovField As UShort
        
        Private feedovField As UShort
        
        Private rapfeedovField As UShort
        
        Private manfeedovField As UShort
        
        Private jogincrField As Double
        
        Private numaxselField As Byte
        
        ''' <summary>
        ''' numaxsel and axsel are stored separately, and nothing keeps numaxsel equal to
        ''' axsel.Length: a numaxsel of 3 with a two-byte axsel is written exactly as given. Loops
        ''' over axsel should be bounded by its own length and must handle Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' May be Nothing; as an IsNullable element it is then written with xsi:nil, and an empty
        ''' string is written as an empty element instead.
        ''' </summary>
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
        
        Public Property status() As Byte
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property substatus() As Byte
            Get
                Return Me.substatusField
            End Get
            Set
                Me.substatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each hyphenated element name in this class lives only in its attribute string, so
        ''' renaming a property such as modeselect keeps the mode-select element on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("mode-select")>  _
        Public Property modeselect() As Byte
            Get
                Return Me.modeselectField
            End Get
            Set
                Me.modeselectField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("jog-dir")>  _
        Public Property jogdir() As Byte
            Get
                Return Me.jogdirField
            End Get
            Set
                Me.jogdirField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("speed-ov")>  _
        Public Property speedov() As UShort
            Get
                Return Me.speedovField
            End Get
            Set
                Me.speedovField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("feed-ov")>  _
        Public Property feedov() As UShort
            Get
                Return Me.feedovField
            End Get
            Set
                Me.feedovField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("rap-feed-ov")>  _
        Public Property rapfeedov() As UShort
            Get
                Return Me.rapfeedovField
            End Get
            Set
                Me.rapfeedovField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("man-feed-ov")>  _
        Public Property manfeedov() As UShort
            Get
                Return Me.manfeedovField
            End Get
            Set
                Me.manfeedovField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("jog-incr")>  _
        Public Property jogincr() As Double
            Get
                Return Me.jogincrField
            End Get
            Set
                Me.jogincrField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("num-ax-sel")>  _
        Public Property numaxsel() As Byte
            Get
                Return Me.numaxselField
            End Get
            Set
                Me.numaxselField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Combines a rename with base64 encoding: the bytes 0 and 255 are written as the ax-sel
        ''' element with text AP8=, and a Nothing array as ax-sel with xsi:nil set to true.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ax-sel", DataType:="base64Binary", IsNullable:=true)>  _
        Public Property axsel() As Byte()
            Get
                Return Me.axselField
            End Get
            Set
                Me.axselField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("actual-tool")>  _
        Public Property actualtool() As Double
            Get
                Return Me.actualtoolField
            End Get
            Set
                Me.actualtoolField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("progr-tool")>  _
        Public Property progrtool() As Double
            Get
                Return Me.progrtoolField
            End Get
            Set
                Me.progrtoolField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("actual-tool-off")>  _
        Public Property actualtooloff() As UShort
            Get
                Return Me.actualtooloffField
            End Get
            Set
                Me.actualtooloffField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("progr-tool-off")>  _
        Public Property progrtooloff() As UShort
            Get
                Return Me.progrtooloffField
            End Get
            Set
                Me.progrtooloffField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("real-speed")>  _
        Public Property realspeed() As Double
            Get
                Return Me.realspeedField
            End Get
            Set
                Me.realspeedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("progr-speed")>  _
        Public Property progrspeed() As Double
            Get
                Return Me.progrspeedField
            End Get
            Set
                Me.progrspeedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("progr-feed")>  _
        Public Property progrfeed() As Double
            Get
                Return Me.progrfeedField
            End Get
            Set
                Me.progrfeedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("rapid-feed")>  _
        Public Property rapidfeed() As Double
            Get
                Return Me.rapidfeedField
            End Get
            Set
                Me.rapidfeedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("real-feed")>  _
        Public Property realfeed() As Double
            Get
                Return Me.realfeedField
            End Get
            Set
                Me.realfeedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("feed-mis-unit")>  _
        Public Property feedmisunit() As UShort
            Get
                Return Me.feedmisunitField
            End Get
            Set
                Me.feedmisunitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("main-progr-name", IsNullable:=true)>  _
        Public Property mainprogrname() As String
            Get
                Return Me.mainprogrnameField
            End Get
            Set
                Me.mainprogrnameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' dryrun and the following Byte properties through blockretrace each accept any value from
        ''' 0 to 255; nothing here limits them to two values, and each is written as a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dry-run")>  _
        Public Property dryrun() As Byte
            Get
                Return Me.dryrunField
            End Get
            Set
                Me.dryrunField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("rapid-override")>  _
        Public Property rapidoverride() As Byte
            Get
                Return Me.rapidoverrideField
            End Get
            Set
                Me.rapidoverrideField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("disable-slashed-blk")>  _
        Public Property disableslashedblk() As Byte
            Get
                Return Me.disableslashedblkField
            End Get
            Set
                Me.disableslashedblkField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("optional-stop")>  _
        Public Property optionalstop() As Byte
            Get
                Return Me.optionalstopField
            End Get
            Set
                Me.optionalstopField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("force-rapid-feed")>  _
        Public Property forcerapidfeed() As Byte
            Get
                Return Me.forcerapidfeedField
            End Get
            Set
                Me.forcerapidfeedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("auto-jog-ret")>  _
        Public Property autojogret() As Byte
            Get
                Return Me.autojogretField
            End Get
            Set
                Me.autojogretField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("block-retrace")>  _
        Public Property blockretrace() As Byte
            Get
                Return Me.blockretraceField
            End Get
            Set
                Me.blockretraceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' UShort from 0 to 65535, always written; a value of 0 looks the same whether the peer
        ''' sent 0 or left the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("last-nc-error")>  _
        Public Property lastncerror() As UShort
            Get
                Return Me.lastncerrorField
            End Get
            Set
                Me.lastncerrorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable string like mainprogrname; Nothing travels as xsi:nil and reads back as
        ''' Nothing, distinct from an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property free() As String
            Get
                Return Me.freeField
            End Get
            Set
                Me.freeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class GETINTDATA
        
        ''' <summary>
        ''' GETINTDATA takes its XML type name from the class name; its mixed casing carries through
        ''' to the XML, so the elements are AxisName, mode, position and TotalOffset exactly as
        ''' spelled.
        ''' </summary>
        Private axisNameField As Byte
        
        Private modeField As Byte
        
        Private positionField As Double
        
        Private totalOffsetField As Double
        
        Public Property AxisName() As Byte
            Get
                Return Me.axisNameField
            End Get
            Set
                Me.axisNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lowercase property name, and therefore a lowercase element name; renaming it to Mode
        ''' would change the XML.
        ''' </summary>
        Public Property mode() As Byte
            Get
                Return Me.modeField
            End Get
            Set
                Me.modeField = value
            End Set
        End Property
        
        Public Property position() As Double
            Get
                Return Me.positionField
            End Get
            Set
                Me.positionField = value
            End Set
        End Property
        
        Public Property TotalOffset() As Double
            Get
                Return Me.totalOffsetField
            End Get
            Set
                Me.totalOffsetField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="AX-ORIG-NUM", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class AXORIGNUM
        
        ''' <summary>
        ''' AXORIGNUM maps to AX-ORIG-NUM; AxisName and OriginNumber are Bytes (0 to 255) and
        ''' OriginFlag is a UShort, all always written with no check between them.
        ''' </summary>
        Private axisNameField As Byte
        
        Private originNumberField As Byte
        
        Private originFlagField As UShort
        
        Public Property AxisName() As Byte
            Get
                Return Me.axisNameField
            End Get
            Set
                Me.axisNameField = value
            End Set
        End Property
        
        Public Property OriginNumber() As Byte
            Get
                Return Me.originNumberField
            End Get
            Set
                Me.originNumberField = value
            End Set
        End Property
        
        Public Property OriginFlag() As UShort
            Get
                Return Me.originFlagField
            End Get
            Set
                Me.originFlagField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="POCKET-TABLE-II", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class POCKETTABLEII
        
        ''' <summary>
        ''' POCKETTABLEII maps to POCKET-TABLE-II; its five scalar values are signed Shorts, so
        ''' negative values such as -1 are accepted and written as is, while Descr is the only
        ''' member that can be Nothing.
        ''' </summary>
        Private statusField As Short
        
        Private isRandomField As Short
        
        Private typeField As Short
        
        Private classField As Short
        
        Private toolIndField As Short
        
        ''' <summary>
        ''' Backing array for Descr, holding UShort values from 0 to 65535; its length is whatever
        ''' the XML or the caller supplied.
        ''' </summary>
        Private descrField() As UShort
        
        Public Property Status() As Short
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property isRandom() As Short
            Get
                Return Me.isRandomField
            End Get
            Set
                Me.isRandomField = value
            End Set
        End Property
        
        Public Property Type() As Short
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Class is a VB keyword, so the declaration needs square brackets; the XML element is
        ''' still named Class, and callers can write pocket.Class after the dot without brackets.
        ''' </summary>
        Public Property [Class]() As Short
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property ToolInd() As Short
            Get
                Return Me.toolIndField
            End Get
            Set
                Me.toolIndField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray without a name uses the property name, so the values go inside a Descr element
        ''' as item children; Nothing becomes Descr with xsi:nil set to true.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Descr() As UShort()
            Get
                Return Me.descrField
            End Get
            Set
                Me.descrField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="MAGAZINE-TABLE-II", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class MAGAZINETABLEII
        
        ''' <summary>
        ''' MAGAZINETABLEII maps to MAGAZINE-TABLE-II and pairs five Short scalars with three
        ''' independent arrays, Duser, Suser and Descr, any of which may be Nothing while the others
        ''' are filled.
        ''' </summary>
        Private typeField As Short
        
        ''' <summary>
        ''' NumPockets and RowPockets are plain signed Shorts; nothing ties them to any array length
        ''' here, and a negative or zero value is stored and sent unchanged.
        ''' </summary>
        Private numPocketsField As Short
        
        Private rowPocketsField As Short
        
        Private externTypeField As Short
        
        Private externIndField As Short
        
        ''' <summary>
        ''' Double array written as item elements inside Duser, each Double in invariant-culture
        ''' text such as 0.25.
        ''' </summary>
        Private duserField() As Double
        
        Private suserField() As Short
        
        Private descrField() As UShort
        
        Public Property Type() As Short
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property NumPockets() As Short
            Get
                Return Me.numPocketsField
            End Get
            Set
                Me.numPocketsField = value
            End Set
        End Property
        
        Public Property RowPockets() As Short
            Get
                Return Me.rowPocketsField
            End Get
            Set
                Me.rowPocketsField = value
            End Set
        End Property
        
        Public Property ExternType() As Short
            Get
                Return Me.externTypeField
            End Get
            Set
                Me.externTypeField = value
            End Set
        End Property
        
        Public Property ExternInd() As Short
            Get
                Return Me.externIndField
            End Get
            Set
                Me.externIndField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapped list form as Descr: a Duser element holding one item per value, with
        ''' Nothing written as xsi:nil and a zero-length array as an empty Duser element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Duser() As Double()
            Get
                Return Me.duserField
            End Get
            Set
                Me.duserField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Suser() As Short()
            Get
                Return Me.suserField
            End Get
            Set
                Me.suserField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Descr() As UShort()
            Get
                Return Me.descrField
            End Get
            Set
                Me.descrField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="USER-TABLE-II", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class USERTABLEII
        
        ''' <summary>
        ''' USERTABLEII maps to USER-TABLE-II and holds a single Double array; a new instance has it
        ''' as Nothing, which the serializer writes as a UserVal element with xsi:nil set to true.
        ''' </summary>
        Private userValField() As Double
        
        ''' <summary>
        ''' Values go inside the UserVal wrapper as item children; reading an empty wrapper gives a
        ''' zero-length array, and reading a nil wrapper gives Nothing, so callers must check both
        ''' before indexing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property UserVal() As Double()
            Get
                Return Me.userValField
            End Get
            Set
                Me.userValField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="OFFSET-VAL-II", [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class OFFSETVALII
        
        ''' <summary>
        ''' OFFSETVALII maps to OFFSET-VAL-II and holds three Doubles with no relation enforced
        ''' between them: an ActChangeVal of 5.0 with a MaxChangeVal of 2.0 is stored and written
        ''' unchanged.
        ''' </summary>
        Private valOrigField As Double
        
        Private maxChangeValField As Double
        
        Private actChangeValField As Double
        
        ''' <summary>
        ''' Like every Double here it defaults to 0.0 and is always written, so an absent element
        ''' and an explicit 0 read back the same.
        ''' </summary>
        Public Property ValOrig() As Double
            Get
                Return Me.valOrigField
            End Get
            Set
                Me.valOrigField = value
            End Set
        End Property
        
        Public Property MaxChangeVal() As Double
            Get
                Return Me.maxChangeValField
            End Get
            Set
                Me.maxChangeValField = value
            End Set
        End Property
        
        Public Property ActChangeVal() As Double
            Get
                Return Me.actChangeValField
            End Get
            Set
                Me.actChangeValField = value
            End Set
        End Property
    End Class
    
End Namespace
