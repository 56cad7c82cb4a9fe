' Defines XML-serializable message objects in the urn:OPENcontrol namespace. The classes without
' an R suffix carry only selection values such as a process number or an axis count. The
' R-suffixed classes carry a retval, a payload (an array or a single info object) and an
' ErrClass/ErrNum pair. XmlSerializer reads and writes each class's elements in the sequence fixed
' by their Order values. Every property setter stores its value in a private backing field and
' then raises PropertyChanged with that property's name, so observers see each assignment,
' including those the serializer makes while reading a message.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl

    ''' <summary>
    ''' Reply holder with a status value, an axis count, an array of AXORIGNUM entries and an error
    ''' class/number pair. AnonymousType:=True gives it no named schema type of its own, so it
    ''' serves only as the content of an element declared elsewhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class GetAxOriginNumR
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As System.UInt16

        Private axesNumField As System.UInt16

        Private axOriginNumField() As AXORIGNUM

        Private errClassField As System.UInt32

        Private errNumField As System.UInt32

        ''' <summary>
        ''' The Order values 0 to 4 fix the element sequence. XmlSerializer rejects a class where
        ''' some serialized members have an Order and others do not, so any new property needs one
        ''' too. Renumbering changes the XML layout that the other side must match.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As System.UInt16
            Get
                Return Me.retvalField
            End Get
            Set(value As System.UInt16)
                Me.retvalField = value
                ' The event fires on every assignment, even when the new value equals the old one;
                ' with no handler attached, RaiseEvent does nothing.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property AxesNum() As System.UInt16
            Get
                Return Me.axesNumField
            End Get
            Set(value As System.UInt16)
                Me.axesNumField = value
                Me.RaisePropertyChanged("AxesNum")
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=True on the array means a Nothing array is written as an empty element
        ''' marked xsi:nil rather than left out, and it reads back as Nothing. Each entry is written
        ''' as an "item" child, and IsNullable:=False keeps entries from being written as nil items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True, Order:=2), _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)> _
        Public Property AxOriginNum() As AXORIGNUM()
            Get
                ' Returns the stored array instance itself, so changing its elements raises no
                ' PropertyChanged; only assigning a whole new array does.
                Return Me.axOriginNumField
            End Get
            Set(value() As AXORIGNUM)
                Me.axOriginNumField = value
                Me.RaisePropertyChanged("AxOriginNum")
            End Set
        End Property

        ''' <summary>
        ''' UInt32 maps to xs:unsignedInt, so a negative value or one above 4294967295 in the XML
        ''' fails to deserialize.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property ErrClass() As System.UInt32
            Get
                Return Me.errClassField
            End Get
            Set(value As System.UInt32)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property ErrNum() As System.UInt32
            Get
                Return Me.errNumField
            End Get
            Set(value As System.UInt32)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        ''' <summary>
        ''' This event is not serialized; it exists so binding or observing code can react to each
        ''' setter call.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise the event for members it adds. The name string
        ''' is passed to handlers unchanged, so it must be spelled exactly like the property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds four selection values that are serialized in this order: a process number, an axis
    ''' name as one byte, a Select code and an axis count. It has no retval or error fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class GetAxesPosition
        Implements System.ComponentModel.INotifyPropertyChanged

        Private procNumField As System.UInt16

        ''' <summary>
        ''' Byte maps to xs:unsignedByte, so the element's text must be a whole number from 0 to
        ''' 255.
        ''' </summary>
        Private axisNameField As System.Byte

        Private selectField As System.UInt16

        Private numAxisField As System.UInt16

        ''' <summary>
        ''' UInt16 maps to xs:unsignedShort, so values outside 0 to 65535 in the XML fail to
        ''' deserialize.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property ProcNum() As System.UInt16
            Get
                Return Me.procNumField
            End Get
            Set(value As System.UInt16)
                Me.procNumField = value
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property AxisName() As System.Byte
            Get
                Return Me.axisNameField
            End Get
            Set(value As System.Byte)
                Me.axisNameField = value
                Me.RaisePropertyChanged("AxisName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property [Select]() As System.UInt16
            Get
                Return Me.selectField
            End Get
            Set(value As System.UInt16)
                Me.selectField = value
                Me.RaisePropertyChanged("Select")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property NumAxis() As System.UInt16
            Get
                Return Me.numAxisField
            End Get
            Set(value As System.UInt16)
                Me.numAxisField = value
                Me.RaisePropertyChanged("NumAxis")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply shape whose IntPos array holds GETINTDATA entries. NumAxis and IntPos are separate
    ''' members, and nothing in this class makes one follow the other when either is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class GetAxesPositionR
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As System.UInt16

        Private numAxisField As System.UInt16

        Private intPosField() As GETINTDATA

        Private errClassField As System.UInt32

        Private errNumField As System.UInt32

        ''' <summary>
        ''' The property name is lower-case here, and XmlSerializer uses it as the element name, so
        ''' the element is "retval" while the other elements start with a capital letter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As System.UInt16
            Get
                Return Me.retvalField
            End Get
            Set(value As System.UInt16)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property NumAxis() As System.UInt16
            Get
                Return Me.numAxisField
            End Get
            Set(value As System.UInt16)
                Me.numAxisField = value
                Me.RaisePropertyChanged("NumAxis")
            End Set
        End Property

        ''' <summary>
        ''' Same array rules as AxOriginNum above: a Nothing value becomes a nil IntPos element, and
        ''' each entry becomes an "item" child.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True, Order:=2), _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)> _
        Public Property IntPos() As GETINTDATA()
            Get
                Return Me.intPosField
            End Get
            Set(value() As GETINTDATA)
                Me.intPosField = value
                Me.RaisePropertyChanged("IntPos")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property ErrClass() As System.UInt32
            Get
                Return Me.errClassField
            End Get
            Set(value As System.UInt32)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property ErrNum() As System.UInt32
            Get
                Return Me.errNumField
            End Get
            Set(value As System.UInt32)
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
    ''' Reply with a single GETINFO1DATA payload instead of an array. GetInfo is one nested element
    ''' at position 1, which moves the error fields to Order 2 and 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class GetNcInfo1R
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As System.UInt16

        Private getInfoField As GETINFO1DATA

        Private errClassField As System.UInt32

        Private errNumField As System.UInt32

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As System.UInt16
            Get
                Return Me.retvalField
            End Get
            Set(value As System.UInt16)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <summary>
        ''' Replacing GetInfo raises PropertyChanged, but changing members inside the held
        ''' GETINFO1DATA does not raise it on this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property GetInfo() As GETINFO1DATA
            Get
                Return Me.getInfoField
            End Get
            Set(value As GETINFO1DATA)
                Me.getInfoField = value
                Me.RaisePropertyChanged("GetInfo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrClass() As System.UInt32
            Get
                Return Me.errClassField
            End Get
            Set(value As System.UInt32)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property ErrNum() As System.UInt32
            Get
                Return Me.errNumField
            End Get
            Set(value As System.UInt32)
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
    ''' The only class here that declares an explicit parameterless constructor. XmlSerializer needs
    ''' one to create instances while reading; the other classes get an implicit one because they
    ''' declare no constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class GetNcInfo2
        Implements System.ComponentModel.INotifyPropertyChanged

        Private procNumField As System.UInt16

        ''' <summary>
        ''' The event is declared before the property here, unlike the other classes. That placement
        ''' has no effect on serialization, because events are not serialized.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Sub New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property ProcNum() As System.UInt16
            Get
                Return Me.procNumField
            End Get
            Set(value As System.UInt16)
                Me.procNumField = value
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property


        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same layout and Order numbering as GetNcInfo1R; the two classes differ only in their payload
    ''' type, GETINFO2DATA here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class GetNcInfo2R
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As System.UInt16

        Private getInfoField As GETINFO2DATA

        Private errClassField As System.UInt32

        Private errNumField As System.UInt32

        ''' <summary>
        ''' Each reply class repeats its own retval, ErrClass and ErrNum members rather than sharing
        ''' a base type, so a change to these fields must be made in every R-suffixed class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As System.UInt16
            Get
                Return Me.retvalField
            End Get
            Set(value As System.UInt16)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property GetInfo() As GETINFO2DATA
            Get
                Return Me.getInfoField
            End Get
            Set(value As GETINFO2DATA)
                Me.getInfoField = value
                Me.RaisePropertyChanged("GetInfo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrClass() As System.UInt32
            Get
                Return Me.errClassField
            End Get
            Set(value As System.UInt32)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property ErrNum() As System.UInt32
            Get
                Return Me.errNumField
            End Get
            Set(value As System.UInt32)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


End Namespace
