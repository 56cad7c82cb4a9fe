Namespace OpenControl

''' <summary>
''' Body classes, DEFRAME and enumerations of the OPENcontrol service that the contract names and the
''' other generated files leave out, in their shape. An enumeration travels as its member name; no
''' member name is used in the code, and the zero member is what goes out when a value is unset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=true)>  _
Public Class BootPhaseEnquiry
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' PropertyChanged is declared, but no member of this class calls RaisePropertyChanged, because
    ''' BootPhaseEnquiry has no properties; with no public fields or properties, the XmlSerializer
    ''' writes it as an empty element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Copies the event's compiler-made backing field into a local, so the Nothing check and the
    ''' call use the same delegate even if the last handler is removed on another thread in between.
    ''' With no subscribers it does nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Request body that carries one value, ProcNum. AnonymousType means the schema element has no
''' named type of its own, so the element name alone identifies this shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=true)>  _
Public Class ReadPartProgramMsg
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A UShort has no Specified companion, so the serializer always writes ProcNum; if it was
    ''' never set, 0 goes out.
    ''' </summary>
    Private procNumField As UShort
    
    ''' <summary>
    ''' The XmlSerializer requires Order on every element member once one member uses it, and
    ''' reading expects the elements in this sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ProcNum() As UShort
        Get
            Return Me.procNumField
        End Get
        Set
            ' Stores first and then notifies, so a handler reading ProcNum sees the new value;
            ' every assignment raises the event, even one that repeats the old value.
            Me.procNumField = value
            Me.RaisePropertyChanged("ProcNum")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Reply body in four elements, in this order: retval, PartProgramMsg, ErrClass, ErrNum. Only the
''' text element can be nil; the three numbers are always present once written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=true)>  _
Public Class ReadPartProgramMsgR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unsigned 16-bit return value, range 0 to 65535; nothing in this class interprets it.
    ''' </summary>
    Private retvalField As UShort
    
    ''' <summary>
    ''' Stays Nothing until set or until a reply supplies the text.
    ''' </summary>
    Private partProgramMsgField As String
    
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
    
    ''' <summary>
    ''' IsNullable makes a Nothing string go out as an element marked xsi:nil="true" rather than
    ''' being left out, and an incoming nil element reads back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property PartProgramMsg() As String
        Get
            Return Me.partProgramMsgField
        End Get
        Set
            Me.partProgramMsgField = value
            Me.RaisePropertyChanged("PartProgramMsg")
        End Set
    End Property
    
    ''' <summary>
    ''' ErrClass and ErrNum are UInteger, so each holds 0 to 4294967295; this class gives no meaning
    ''' to any particular value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrClass() As UInteger
        Get
            Return Me.errClassField
        End Get
        Set
            Me.errClassField = value
            Me.RaisePropertyChanged("ErrClass")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Same shape as the ReadPartProgramMsg body: a single ProcNum element at Order 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=true)>  _
Public Class GetGCode
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private procNumField As UShort
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ProcNum() As UShort
        Get
            Return Me.procNumField
        End Get
        Set
            Me.procNumField = value
            Me.RaisePropertyChanged("ProcNum")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Reply body with a code list between retval and the two error numbers; the list is the only
''' member that can arrive as nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=true)>  _
Public Class GetGCodeR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private retvalField As UShort
    
    ''' <summary>
    ''' Array reference held as is; Nothing and an empty array are both possible and serialize
    ''' differently.
    ''' </summary>
    Private gCodeField As UShort()
    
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
    
    ''' <summary>
    ''' XmlArray writes a GCode wrapper with one "item" child per value, so {1, 17} becomes GCode
    ''' holding item 1 and item 17. Nothing goes out as a nil GCode element, and an empty array as
    ''' an empty GCode element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property GCode() As UShort()
        Get
            Return Me.gCodeField
        End Get
        Set
            ' Keeps the caller's array itself, not a copy, so changing its elements later changes
            ' this object's contents without raising PropertyChanged.
            Me.gCodeField = value
            Me.RaisePropertyChanged("GCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrClass() As UInteger
        Get
            Return Me.errClassField
        End Get
        Set
            Me.errClassField = value
            Me.RaisePropertyChanged("ErrClass")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Same single-ProcNum request shape as GetGCode.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=true)>  _
Public Class GetMCode
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private procNumField As UShort
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ProcNum() As UShort
        Get
            Return Me.procNumField
        End Get
        Set
            Me.procNumField = value
            Me.RaisePropertyChanged("ProcNum")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Mirrors GetGCodeR, with MCode in place of GCode at Order 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=true)>  _
Public Class GetMCodeR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private retvalField As UShort
    
    Private mCodeField As UShort()
    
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
    
    ''' <summary>
    ''' Wrapper element MCode with "item" children; a Nothing array goes out as nil, and an empty
    ''' array as an empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property MCode() As UShort()
        Get
            Return Me.mCodeField
        End Get
        Set
            ' Stores the array reference as given; element changes made through that reference
            ' later raise no event.
            Me.mCodeField = value
            Me.RaisePropertyChanged("MCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrClass() As UInteger
        Get
            Return Me.errClassField
        End Get
        Set
            Me.errClassField = value
            Me.RaisePropertyChanged("ErrClass")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Request body with three ordered elements: ProcNum, then NumOfBlocks, then Direction. All three
''' are value types, so each is always written, with 0 for any left unset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=true)>  _
Public Class SkipPProgBlock
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private procNumField As UShort
    
    ''' <summary>
    ''' UInteger, so the count can run from 0 to 4294967295; this class sets no lower or upper limit
    ''' of its own.
    ''' </summary>
    Private numOfBlocksField As UInteger
    
    ''' <summary>
    ''' Plain UShort; which values stand for which direction is not defined in this code, so the
    ''' class accepts any 16-bit value.
    ''' </summary>
    Private directionField As UShort
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ProcNum() As UShort
        Get
            Return Me.procNumField
        End Get
        Set
            Me.procNumField = value
            Me.RaisePropertyChanged("ProcNum")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property NumOfBlocks() As UInteger
        Get
            Return Me.numOfBlocksField
        End Get
        Set
            Me.numOfBlocksField = value
            Me.RaisePropertyChanged("NumOfBlocks")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Direction() As UShort
        Get
            Return Me.directionField
        End Get
        Set
            Me.directionField = value
            Me.RaisePropertyChanged("Direction")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Reply body without a payload: only retval and the two error numbers, at Orders 0 to 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=true)>  _
Public Class SkipPProgBlockR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' TypeName gives the schema type the hyphenated name DE-FRAME, which a VB identifier cannot spell.
''' Unlike the other bodies here it is a named, not anonymous, type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="DE-FRAME", [Namespace]:="urn:OPENcontrol")>  _
Public Class DEFRAME
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' row, col and len are UShort, each ranging 0 to 65535.
    ''' </summary>
    Private rowField As UShort
    
    Private colField As UShort
    
    Private lenField As UShort
    
    ''' <summary>
    ''' Raw bytes, held by reference exactly as assigned.
    ''' </summary>
    Private textField() As Byte
    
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
    
    ''' <summary>
    ''' len is stored independently of text: setting one never changes the other, so keeping them
    ''' consistent is up to the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property len() As UShort
        Get
            Return Me.lenField
        End Get
        Set
            Me.lenField = value
            Me.RaisePropertyChanged("len")
        End Set
    End Property
    
    ''' <summary>
    ''' base64Binary writes the bytes as Base64 text, so {1, 2, 3} goes out as AQID. IsNullable
    ''' sends Nothing as a nil element, while an empty array gives an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=3)>  _
    Public Property text() As Byte()
        Get
            Return Me.textField
        End Get
        Set
            ' No copy is taken: later edits to the same array change this frame's text without a
            ' PropertyChanged notification.
            Me.textField = value
            Me.RaisePropertyChanged("text")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Members take the values 0 to 3 in declaration order. A number cast to this type outside that
''' range has no name, so the XmlSerializer cannot write it and fails.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Public Enum SECURITYLEVEL
    ''' <summary>
    ''' Lowest declared level, numeric 0.
    ''' </summary>
    LEVEL0
    LEVEL1
    LEVEL2
    ''' <summary>
    ''' Highest declared level, numeric 3.
    ''' </summary>
    LEVEL3
End Enum

''' <summary>
''' TOOL is 0, OFFSET is 1 and ORIGIN is 2 by declaration order; reordering the members changes
''' those numbers in code but not the names sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Public Enum TABLETYPEII
    ''' <summary>
    ''' First member, so also the value of an unassigned field of this type.
    ''' </summary>
    TOOL
    OFFSET
    ORIGIN
End Enum

''' <summary>
''' Single-member enumeration: WORDVAR0 is the only name it can write, and reading any other name
''' fails.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Public Enum PROCWORDVARTYPE
    WORDVAR0
End Enum

''' <summary>
''' Only DOUBLEVAR0 exists, so every value of this type serializes to that one name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Public Enum PROCDOUBLEVARTYPE
    DOUBLEVAR0
End Enum

''' <summary>
''' MODE0 is the sole member; an incoming name other than MODE0 cannot be read into this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Public Enum RCMTOMODE
    MODE0
End Enum

End Namespace
