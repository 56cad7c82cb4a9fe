' Defines XML-serializable data classes for the XmlSerializer, in pairs that share a name stem
' (Ese and EseR, EseEx and EseExR, Exe and ExeR, AxesRef and AxesRefR). In each pair, the class
' ending in R carries retval, ErrClass and ErrNum. Every class keeps its values in private backing
' fields and exposes them as properties. XmlElement Order on those properties fixes the sequence
' of child elements, and every setter calls RaisePropertyChanged so bound listeners see each
' assignment. No class refers to another, so all state belongs to one instance, and the only
' ordering need is to set properties before serializing.
Namespace OpenControl

    ''' <summary>
    ''' The serializer writes ProcNum and then BlockNum as child elements in the namespace given by
    ''' XmlType. AnonymousType means this class has no named schema type of its own, so it appears
    ''' only inline inside whatever element contains it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class Ese
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to 0. UShort has no Specified companion, so the element is always written, and
        ''' 0 in the XML cannot be told apart from a value that was never set. Incoming text outside
        ''' 0–65535, such as 70000, makes deserialization fail.
        ''' </summary>
        Private procNumField As UShort

        ''' <summary>
        ''' UInteger accepts 0–4294967295, so XML text such as -1 cannot be read into this field.
        ''' </summary>
        Private blockNumField As UInteger

        ''' <summary>
        ''' Order must appear on every serialized member once any member uses it, or the
        ''' XmlSerializer rejects the type. Reading expects the elements in this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ProcNum() As UShort
            Get
                Return Me.procNumField
            End Get
            Set
                ' The field is stored before the event fires, so a handler that reads ProcNum
                ' inside its callback sees the new value. The event fires even when the value is
                ' unchanged.
                Me.procNumField = value
                ' The name text must match the property name exactly, because binding code finds
                ' the property by this string. Renaming the property without editing the string
                ' leaves listeners updating the wrong member or none at all.
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property BlockNum() As UInteger
            Get
                Return Me.blockNumField
            End Get
            Set
                ' Writing the same number twice still raises two notifications, because the setter
                ' does no equality check.
                Me.blockNumField = value
                Me.RaisePropertyChanged("BlockNum")
            End Set
        End Property

        ''' <summary>
        ''' When no handler is attached, RaiseEvent does nothing. Setting properties on an unbound
        ''' instance, including while the serializer fills a new object, therefore costs only the
        ''' field write.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a subclass can announce its own added properties through the same event,
        ''' with this instance as the sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds the three members shared by EseExR, ExeR and AxesRefR: retval as UShort, then ErrClass
    ''' and ErrNum as UInteger, written in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class EseR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As UShort

        Private errClassField As UInteger

        Private errNumField As UInteger

        ''' <summary>
        ''' No ElementName is given, so the XML element takes the property's own lowercase name,
        ''' retval. Renaming the property changes the XML as well as the notification text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                ' The lowercase text matches the property name, so a listener filtering on
                ' "retval" must use the same casing.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <summary>
        ''' Written as a decimal unsigned integer; for example, 4096 becomes the element text 4096.
        ''' </summary>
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
                ' ErrNum can be set alone. Nothing here keeps it consistent with ErrClass or
                ' retval.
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
    ''' Serializes seven elements with Order 0 through 6: ProcNum, Mode, Mask, BlockNum, LineNum,
    ''' BrkVal and Label. Inserting a member means renumbering the ones that follow it, so the
    ''' sequence stays unique.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class EseEx
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private procNumField As UShort

        ''' <summary>
        ''' Uses the RCMTOMODE type, whereas Exe.Mode is a UShort. A value cannot move between the
        ''' two classes without a conversion. Until set, it holds that type's default.
        ''' </summary>
        Private modeField As RCMTOMODE

        ''' <summary>
        ''' Stored and written as a plain unsigned number. The setter applies no bit checks, so any
        ''' value from 0 to 4294967295 is kept as given.
        ''' </summary>
        Private maskField As UInteger

        Private blockNumField As UInteger

        Private lineNumField As UInteger

        Private brkValField As UInteger

        ''' <summary>
        ''' Starts as Nothing, which the serializer writes as a nil element rather than leaving it
        ''' out.
        ''' </summary>
        Private labelField As String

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
        Public Property Mode() As RCMTOMODE
            Get
                Return Me.modeField
            End Get
            Set
                ' Raises "Mode" like every other setter. Because this Mode has a different type
                ' from Exe's, a handler shared between the two classes must not assume one type
                ' for the value.
                Me.modeField = value
                Me.RaisePropertyChanged("Mode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Mask() As UInteger
            Get
                Return Me.maskField
            End Get
            Set
                Me.maskField = value
                Me.RaisePropertyChanged("Mask")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property BlockNum() As UInteger
            Get
                Return Me.blockNumField
            End Get
            Set
                Me.blockNumField = value
                Me.RaisePropertyChanged("BlockNum")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property LineNum() As UInteger
            Get
                Return Me.lineNumField
            End Get
            Set
                Me.lineNumField = value
                Me.RaisePropertyChanged("LineNum")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property BrkVal() As UInteger
            Get
                Return Me.brkValField
            End Get
            Set
                Me.brkValField = value
                Me.RaisePropertyChanged("BrkVal")
            End Set
        End Property

        ''' <summary>
        ''' IsNullable writes Nothing as an empty element marked xsi:nil="true", and reading that
        ''' element gives Nothing back. An empty string is written without the nil marker, so "" and
        ''' Nothing stay distinct after a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Label() As String
            Get
                Return Me.labelField
            End Get
            Set
                ' Takes any text, including Nothing, with no length or content check.
                Me.labelField = value
                Me.RaisePropertyChanged("Label")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has the same members and element order as EseR but is a separate type. An EseR instance
    ''' cannot be assigned where an EseExR is expected, even though the XML content looks alike.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class EseExR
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
                ' Like every setter here, this stores the value before notifying, so a handler
                ' always reads the value just written.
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
    ''' Holds three UShort elements in the order ProcNum, Func, Mode. Each is limited to 0–65535 and
    ''' is always written, even when it is 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class Exe
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private procNumField As UShort

        Private funcField As UShort

        Private modeField As UShort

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

        ''' <summary>
        ''' Func has no validation, so any UShort value is kept and serialized as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Func() As UShort
            Get
                Return Me.funcField
            End Get
            Set
                Me.funcField = value
                Me.RaisePropertyChanged("Func")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Mode() As UShort
            Get
                Return Me.modeField
            End Get
            Set
                ' This Mode is a raw UShort, so its XML text is a number such as 3, unlike the
                ' typed Mode in EseEx.
                Me.modeField = value
                Me.RaisePropertyChanged("Mode")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has the same shape as the other classes ending in R. The first element is the UShort retval,
    ''' and the next two are UInteger, so an error number above 65535 fits there but not in retval.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class ExeR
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
                ' ErrClass is set independently of ErrNum. A listener watching both receives two
                ' separate notifications when a caller fills in both.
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
    ''' Serializes ProcNum, NumAx and AxisName in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class AxesRef
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private procNumField As UShort

        ''' <summary>
        ''' Nothing here checks NumAx against the content of AxisName. Setting one does not update
        ''' the other.
        ''' </summary>
        Private numAxField As UShort

        Private axisNameField As String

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
        Public Property NumAx() As UShort
            Get
                Return Me.numAxField
            End Get
            Set
                Me.numAxField = value
                Me.RaisePropertyChanged("NumAx")
            End Set
        End Property

        ''' <summary>
        ''' With IsNullable, a Nothing name is written as a nil element rather than omitted, so
        ''' readers still see the element in third position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property AxisName() As String
            Get
                Return Me.axisNameField
            End Get
            Set
                ' The string is stored as assigned, with no trimming or case change.
                Me.axisNameField = value
                Me.RaisePropertyChanged("AxisName")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds retval, ErrClass and ErrNum like the other classes ending in R. A fresh instance
    ''' serializes all three as 0, because none of them can be left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class AxesRefR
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
                ' Notification text and property name both read ErrNum, so renaming must change
                ' both together.
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event arguments carry only the property name, not the old or new value, so a
            ' handler reads the current value from the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
