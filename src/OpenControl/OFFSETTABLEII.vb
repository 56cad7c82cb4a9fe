' Defines the XML data shapes and message wrappers for a SOAP-style service in the urn:OPENcontrol
' namespace. The table classes and the boot reply classes hold plain values behind properties, and
' every setter stores its value and then raises PropertyChanged through a per-class
' RaisePropertyChanged helper. XmlSerializer maps each property to an element, and the Order
' values fix the sequence in which elements are written and expected. The Request and Response
' classes are unwrapped message contracts: each one places a single payload object directly in the
' message body. Instances share no state with one another.
Namespace OpenControl
''' <summary>
''' TypeName binds this class to the hyphenated schema type OFFSET-TABLE-II, because a hyphen cannot
''' appear in a VB identifier. Renaming the class therefore leaves the XML unchanged, but editing
''' TypeName breaks compatibility with the peer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", TypeName:="OFFSET-TABLE-II")>  _
Public Class OFFSETTABLEII
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the array reference exactly as it was assigned, with no copy. A caller that keeps the
    ''' array can change its entries later without any PropertyChanged event firing.
    ''' </summary>
    Private lenValField() As OFFSETVALII
    
    Private diaValField() As OFFSETVALII
    
    ''' <summary>
    ''' Value-type fields such as this one default to 0, so a message that leaves out the element
    ''' reads back as 0 rather than as "absent".
    ''' </summary>
    Private orientField As UShort
    
    Private externTypeField As UShort
    
    Private externIndField As UShort
    
    Private duserField() As Double
    
    Private suserField() As Short
    
    Private descrField() As UShort
    
    ''' <summary>
    ''' With IsNullable true on the array, a Nothing array is written as an element marked xsi:nil
    ''' instead of being left out. Each entry is written as a child element named item, not under
    ''' its type name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property LenVal() As OFFSETVALII()
        Get
            ' The getter returns the live array, so changing an element in place, for example
            ' LenVal(0) = x, raises no notification; only assigning a new array does.
            Return Me.lenValField
        End Get
        Set
            ' The field is stored before the event is raised, so handlers that read LenVal back
            ' see the new value. The setter does not compare old and new values, so assigning the
            ' same array again still raises the event.
            Me.lenValField = value
            Me.RaisePropertyChanged("LenVal")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property DiaVal() As OFFSETVALII()
        Get
            Return Me.diaValField
        End Get
        Set
            Me.diaValField = value
            Me.RaisePropertyChanged("DiaVal")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 2 puts this element after the LenVal and DiaVal arrays. Any new member needs an Order
    ''' value that does not collide with these, or the serializer rejects the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Orient() As UShort
        Get
            Return Me.orientField
        End Get
        Set
            Me.orientField = value
            Me.RaisePropertyChanged("Orient")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ExternType() As UShort
        Get
            Return Me.externTypeField
        End Get
        Set
            Me.externTypeField = value
            Me.RaisePropertyChanged("ExternType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property ExternInd() As UShort
        Get
            Return Me.externIndField
        End Get
        Set
            Me.externIndField = value
            Me.RaisePropertyChanged("ExternInd")
        End Set
    End Property
    
    ''' <summary>
    ''' Duser, Suser and Descr occur here and in TOOLTABLEII with the same element types,
    ''' nullability and item naming; only their Order values differ between the two classes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=5),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property Duser() As Double()
        Get
            Return Me.duserField
        End Get
        Set
            Me.duserField = value
            Me.RaisePropertyChanged("Duser")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property Suser() As Short()
        Get
            Return Me.suserField
        End Get
        Set
            Me.suserField = value
            Me.RaisePropertyChanged("Suser")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=7),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property Descr() As UShort()
        Get
            Return Me.descrField
        End Get
        Set
            Me.descrField = value
            Me.RaisePropertyChanged("Descr")
        End Set
    End Property
    
    ''' <summary>
    ''' In VB the event's delegate is kept in a hidden field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that a derived class can raise notifications for members it adds. Callers pass
    ''' the property name as a literal string, so renaming a property without updating that string
    ''' leaves listeners hearing the old name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied to a local before it is tested. If another thread removes the
        ' last handler between the test and the call, the local copy is still invoked rather than
        ' a Nothing reference.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Every subscribed handler runs synchronously on the setter's thread. An exception
            ' thrown by a handler leaves the setter after the field has already been changed.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Bound to the schema type TOOL-TABLE-II. It repeats the ExternType, ExternInd, Duser, Suser and
''' Descr members of OFFSETTABLEII, but at Order positions 6 to 10.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", TypeName:="TOOL-TABLE-II")>  _
Public Class TOOLTABLEII
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unlike the UShort and Double fields, this string can be Nothing. XmlElement IsNullable true
    ''' writes it as an xsi:nil element, so the element is always present in the output.
    ''' </summary>
    Private toolNameField As String
    
    Private statusField As UShort
    
    Private lifeTypeField As UShort
    
    ''' <summary>
    ''' MaxLife and RemLife are independent Doubles. Neither setter checks the value against the
    ''' other, against zero or against NaN.
    ''' </summary>
    Private maxLifeField As Double
    
    Private remLifeField As Double
    
    ''' <summary>
    ''' A plain UShort with range 0 to 65535. This class holds no link to any OFFSETTABLEII
    ''' instance.
    ''' </summary>
    Private offsNumField As UShort
    
    Private externTypeField As UShort
    
    Private externIndField As UShort
    
    Private duserField() As Double
    
    Private suserField() As Short
    
    Private descrField() As UShort
    
    ''' <summary>
    ''' Order 0 makes ToolName the first child element of the table. A reader that expects strict
    ''' sequence fails if another element comes before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ToolName() As String
        Get
            Return Me.toolNameField
        End Get
        Set
            Me.toolNameField = value
            Me.RaisePropertyChanged("ToolName")
        End Set
    End Property
    
    ''' <summary>
    ''' Status and LifeType are bare UShort codes. Any value in range is stored and raised as
    ''' changed, with no check against a set of allowed values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Status() As UShort
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property LifeType() As UShort
        Get
            Return Me.lifeTypeField
        End Get
        Set
            Me.lifeTypeField = value
            Me.RaisePropertyChanged("LifeType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property MaxLife() As Double
        Get
            Return Me.maxLifeField
        End Get
        Set
            Me.maxLifeField = value
            Me.RaisePropertyChanged("MaxLife")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property RemLife() As Double
        Get
            Return Me.remLifeField
        End Get
        Set
            Me.remLifeField = value
            Me.RaisePropertyChanged("RemLife")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property OffsNum() As UShort
        Get
            Return Me.offsNumField
        End Get
        Set
            Me.offsNumField = value
            Me.RaisePropertyChanged("OffsNum")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property ExternType() As UShort
        Get
            Return Me.externTypeField
        End Get
        Set
            Me.externTypeField = value
            Me.RaisePropertyChanged("ExternType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property ExternInd() As UShort
        Get
            Return Me.externIndField
        End Get
        Set
            Me.externIndField = value
            Me.RaisePropertyChanged("ExternInd")
        End Set
    End Property
    
    ''' <summary>
    ''' Each Double is written as its own item element inside the Duser wrapper. A zero-length array
    ''' gives an empty wrapper, which is distinct from the nil wrapper written for Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=8),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property Duser() As Double()
        Get
            Return Me.duserField
        End Get
        Set
            Me.duserField = value
            Me.RaisePropertyChanged("Duser")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=9),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property Suser() As Short()
        Get
            Return Me.suserField
        End Get
        Set
            Me.suserField = value
            Me.RaisePropertyChanged("Suser")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=10),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property Descr() As UShort()
        Get
            Return Me.descrField
        End Get
        Set
            Me.descrField = value
            Me.RaisePropertyChanged("Descr")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Has the same copy-then-test pattern as the helper in OFFSETTABLEII; each class keeps its own
    ''' copy because none of them shares a base class other than Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Bound to the schema type ORIGIN-TABLE-II. It carries an array of axis values plus the
''' ExternType, ExternInd and Descr members, in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", TypeName:="ORIGIN-TABLE-II")>  _
Public Class ORIGINTABLEII
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The array's length is not fixed or checked here, so the number of entries is whatever the
    ''' sender supplied or the caller assigned.
    ''' </summary>
    Private axisValField() As Double
    
    Private externTypeField As UShort
    
    Private externIndField As UShort
    
    Private descrField() As UShort
    
    ''' <summary>
    ''' Order 0 with IsNullable true, so a Nothing AxisVal still produces a leading nil element
    ''' ahead of ExternType.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property AxisVal() As Double()
        Get
            Return Me.axisValField
        End Get
        Set
            Me.axisValField = value
            Me.RaisePropertyChanged("AxisVal")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ExternType() As UShort
        Get
            Return Me.externTypeField
        End Get
        Set
            Me.externTypeField = value
            Me.RaisePropertyChanged("ExternType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ExternInd() As UShort
        Get
            Return Me.externIndField
        End Get
        Set
            Me.externIndField = value
            Me.RaisePropertyChanged("ExternInd")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=3),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property Descr() As UShort()
        Get
            Return Me.descrField
        End Get
        Set
            Me.descrField = value
            Me.RaisePropertyChanged("Descr")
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
''' AnonymousType true means the schema defines this type inline, with no name of its own. Its XML
''' element name comes from the member that holds it, which is BootPhaseEnquiry-R in
''' BootPhaseEnquiryResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=true)>  _
Public Class BootPhaseEnquiryR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The property is named retval in lower case so that it serializes as the element retval.
    ''' Changing its case would change the wire name.
    ''' </summary>
    Private retvalField As UShort
    
    Private phaseField As UShort
    
    ''' <summary>
    ''' ErrClass and ErrNum are UInteger, which is wider than the UShort retval and Phase. Changing
    ''' them to UShort would lose values above 65535 and would stop parsing of such replies.
    ''' </summary>
    Private errClassField As UInteger
    
    Private errNumField As UInteger
    
    ''' <summary>
    ''' The four elements must arrive in the order retval, Phase, ErrClass, ErrNum.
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
    Public Property Phase() As UShort
        Get
            Return Me.phaseField
        End Get
        Set
            Me.phaseField = value
            Me.RaisePropertyChanged("Phase")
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
''' IsWrapped false places the BootPhaseEnquiry element straight into the body, with no
''' operation-named wrapper element around it. The element name and namespace then come from the
''' attributes on the field below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BootPhaseEnquiryRequest
    
    ''' <summary>
    ''' A public field rather than a property, so assigning it raises no change notification.
    ''' Leaving it as Nothing sends a body with no payload element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public BootPhaseEnquiry As BootPhaseEnquiry
    
    ''' <summary>
    ''' The serializer needs this parameterless constructor to create the object before it fills in
    ''' the field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Only stores the reference it is given; the argument is not copied or checked for Nothing.
    ''' </summary>
    Public Sub New(ByVal BootPhaseEnquiry As BootPhaseEnquiry)
        MyBase.New
        Me.BootPhaseEnquiry = BootPhaseEnquiry
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BootPhaseEnquiryResponse
    
    ''' <summary>
    ''' The hyphenated name BootPhaseEnquiry-R is set on both the MessageBodyMember and the
    ''' XmlElement attribute so the element matches whichever serializer is in use. The two names
    ''' must stay identical.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BootPhaseEnquiry-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("BootPhaseEnquiry-R", [Namespace]:="urn:OPENcontrol")>  _
    Public BootPhaseEnquiryR As BootPhaseEnquiryR
    
    ''' <summary>
    ''' The serializer needs this parameterless constructor when it builds the response from the
    ''' incoming message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BootPhaseEnquiryR As BootPhaseEnquiryR)
        MyBase.New
        Me.BootPhaseEnquiryR = BootPhaseEnquiryR
    End Sub
End Class

''' <summary>
''' Has no data members, so it serializes as an empty element. Its presence in the body is the whole
''' content of the reboot request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=true)>  _
Public Class BootReboot
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Nothing in this class calls the helper, since the class has no setters. It is kept only so
    ''' that PropertyChanged can be raised the same way as in the other classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Like BootPhaseEnquiryR without the Phase element. The reply carries only retval followed by the
''' two UInteger error fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=true)>  _
Public Class BootRebootR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private retvalField As UShort
    
    Private errClassField As UInteger
    
    Private errNumField As UInteger
    
    ''' <summary>
    ''' Order 0 keeps retval first, ahead of ErrClass and ErrNum, matching the layout of the
    ''' phase-enquiry reply.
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
''' Unwrapped like BootPhaseEnquiryRequest, so the message body is just the empty BootReboot
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BootRebootRequest
    
    ''' <summary>
    ''' No Name is given, so the element takes the field name BootReboot in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public BootReboot As BootReboot
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BootReboot As BootReboot)
        MyBase.New
        Me.BootReboot = BootReboot
    End Sub
End Class

''' <summary>
''' The response body must contain a BootReboot-R element in urn:OPENcontrol for BootRebootR to be
''' filled in.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BootRebootResponse
    
    ''' <summary>
    ''' The explicit name BootReboot-R is needed because the field name BootRebootR lacks the hyphen
    ''' that the schema uses.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BootReboot-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("BootReboot-R", [Namespace]:="urn:OPENcontrol")>  _
    Public BootRebootR As BootRebootR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BootRebootR As BootRebootR)
        MyBase.New
        Me.BootRebootR = BootRebootR
    End Sub
End Class

''' <summary>
''' Like BootReboot, this class has no fields and serializes as an empty element. It is the payload
''' for a shutdown request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=true)>  _
Public Class BootShutDown
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
