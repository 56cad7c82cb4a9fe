' Defines XML-serializable message classes in the urn:OPENcontrol namespace, grouped in pairs such
' as GetProcVarDouble and GetProcVarDoubleR. In each pair, the class without the R suffix carries
' ProcNum and the call's arguments, and the R class carries retval, ErrClass and ErrNum, plus
' Value for the Get variant. XmlSerializer reads and writes each property as a child element, in
' the sequence given by the Order attributes. Every setter stores the new value first and then
' raises PropertyChanged, so bindings and listeners see each change. Deserialization also goes
' through the setters, so one event fires for each element read.
Imports System.ServiceModel
Namespace OpenControl
#Region "Inserito da Progetto"  ' ---------------------------

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Partial Public Class GetProcVarDouble
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held as UInt16, so only 0 to 65535 can be carried, and a missing element leaves it at 0.
    ''' </summary>
    Private procNumField As System.UInt16
    
    ''' <summary>
    ''' If the VarType element is absent, this keeps the enum's zero value, and XmlSerializer writes
    ''' it as the enum member name.
    ''' </summary>
    Private varTypeField As PROCDOUBLEVARTYPE
    
    ''' <summary>
    ''' Once any serialized member has an Order, XmlSerializer requires it on all of them, so a new
    ''' property needs the next number; renumbering changes the element sequence on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ProcNum() As System.UInt16
        Get
            Return Me.procNumField
        End Get
        Set
            ' The field is assigned before the event so that handlers reading ProcNum get the new
            ' value; the event fires even when the value is unchanged.
            Me.procNumField = value
            Me.RaisePropertyChanged("ProcNum")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property VarType() As PROCDOUBLEVARTYPE
        Get
            Return Me.varTypeField
        End Get
        Set
            Me.varTypeField = value
            Me.RaisePropertyChanged("VarType")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners only get the property name and must read the property back to learn the new value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent with no subscribers does nothing, and the name strings passed in must match the
    ''' property names exactly or bound listeners ignore them.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Partial Public Class GetProcVarDoubleR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Only the number is stored here and no code in these classes interprets it; the meaning of
    ''' each value is left to the caller.
    ''' </summary>
    Private retvalField As System.UInt16
    
    Private valueField As Double
    
    ''' <summary>
    ''' ErrClass and ErrNum are separate unsigned fields that are serialized in that order after
    ''' retval and Value.
    ''' </summary>
    Private errClassField As UInteger
    
    Private errNumField As UInteger
    
    ''' <summary>
    ''' The element name is taken from the property name, so renaming this lower-case property to
    ''' Retval would rename the XML element and stop existing messages from matching it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval() As System.UInt16
        Get
            Return Me.retvalField
        End Get
        Set
            Me.retvalField = value
            Me.RaisePropertyChanged("retval")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes a Double in culture-invariant form, with NaN as "NaN" and infinities as
    ''' "INF" or "-INF", so the decimal separator is always a dot.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Value() As Double
        Get
            Return Me.valueField
        End Get
        Set
            ' Inside this setter, the lower-case value is the implicit setter parameter and not
            ' the Value property, which is why this assignment does not recurse.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    ''' <summary>
    ''' ErrClass is at Order 2 here but at Order 1 in the R classes without a Value, so code
    ''' building the XML by hand must not assume a fixed position.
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
    
    ''' <summary>
    ''' ErrNum is always the last element in each R class.
    ''' </summary>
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
    
    ''' <summary>
    ''' Each class declares its own event and raiser, so there is no shared base through which one
    ''' handler can watch every message type.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Partial Public Class SetProcVarDouble
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same layout as GetProcVarDouble for ProcNum and VarType at Orders 0 and 1, with the Double
    ''' to write added after them.
    ''' </summary>
    Private procNumField As System.UInt16
    
    Private varTypeField As PROCDOUBLEVARTYPE
    
    Private valueField As Double
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ProcNum() As System.UInt16
        Get
            Return Me.procNumField
        End Get
        Set
            Me.procNumField = value
            Me.RaisePropertyChanged("ProcNum")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property VarType() As PROCDOUBLEVARTYPE
        Get
            Return Me.varTypeField
        End Get
        Set
            Me.varTypeField = value
            Me.RaisePropertyChanged("VarType")
        End Set
    End Property
    
    ''' <summary>
    ''' Value comes third, so a serialized SetProcVarDouble reads ProcNum, then VarType, then Value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Value() As Double
        Get
            Return Me.valueField
        End Get
        Set
            ' Here too the lower-case value is the setter parameter, and no range check is made
            ' before storing it.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Partial Public Class SetProcVarDoubleR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Has no Value element, so ErrClass and ErrNum are shifted to Orders 1 and 2.
    ''' </summary>
    Private retvalField As System.UInt16
    
    Private errClassField As UInteger
    
    Private errNumField As UInteger
    
    ''' <summary>
    ''' As in the other R classes, the element is named exactly "retval" after the property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval() As System.UInt16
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
    ''' Raised from each of the three setters with the literal name of the property being set.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Partial Public Class SetMdiString
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The ProcNum field comes first at Order 0, matching the other argument classes.
    ''' </summary>
    Private procNumField As System.UInt16
    
    Private mdiStringField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ProcNum() As System.UInt16
        Get
            Return Me.procNumField
        End Get
        Set
            Me.procNumField = value
            Me.RaisePropertyChanged("ProcNum")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable means Nothing is written as an element with xsi:nil="true" rather than omitted.
    ''' An empty string becomes an empty element, which reads back as "" and not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property MdiString() As String
        Get
            Return Me.mdiStringField
        End Get
        Set
            ' The string is stored as given, with no check on length or content.
            Me.mdiStringField = value
            Me.RaisePropertyChanged("MdiString")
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Partial Public Class SetMdiStringR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These three fields repeat the SetProcVarDoubleR layout, so the same handling code can be
    ''' written for both.
    ''' </summary>
    Private retvalField As System.UInt16
    
    Private errClassField As UInteger
    
    Private errNumField As UInteger
    
    ''' <summary>
    ''' The retval element comes first at Order 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval() As System.UInt16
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
    ''' Raised from each setter with the matching property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Partial Public Class SetProcessMode
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' ProcNum is first and Mode second, as the Order values on the properties show.
    ''' </summary>
    Private procNumField As System.UInt16
    
    ''' <summary>
    ''' Mode is a plain UInt16 with no enum behind it, so any value from 0 to 65535 is accepted and
    ''' serialized as a number.
    ''' </summary>
    Private modeField As System.UInt16
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ProcNum() As System.UInt16
        Get
            Return Me.procNumField
        End Get
        Set
            Me.procNumField = value
            Me.RaisePropertyChanged("ProcNum")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Mode() As System.UInt16
        Get
            Return Me.modeField
        End Get
        Set
            ' The value is stored unchecked, and then the event is raised.
            Me.modeField = value
            Me.RaisePropertyChanged("Mode")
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Partial Public Class SetProcessModeR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same retval, ErrClass and ErrNum layout as the other R classes without a Value element.
    ''' </summary>
    Private retvalField As System.UInt16
    
    Private errClassField As UInteger
    
    Private errNumField As UInteger
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval() As System.UInt16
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
    
    ''' <summary>
    ''' ErrNum is at Order 2 after ErrClass, as in SetMdiStringR.
    ''' </summary>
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
    ''' Raised from each setter after the field has been updated.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

#End Region  ' -------------------------------------------
End Namespace
