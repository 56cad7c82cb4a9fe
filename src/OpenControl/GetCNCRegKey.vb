' Defines plain data classes that XmlSerializer maps to elements in the urn:OPENcontrol namespace,
' in pairs such as GetCNCRegKey and GetCNCRegKeyR, SetIpAddress and SetIpAddressR, GetProcInInput
' and GetProcInInputR, plus SndProcInpData. Each class keeps one private backing field per
' property. Every setter writes its field and then raises PropertyChanged with the property's
' name, so any attached listener learns of each assignment. The R-suffixed classes carry a UShort
' retval and two UInteger fields, ErrClass and ErrNum. The classes hold no logic and share no
' state; serialized element order comes only from the Order value on each property.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenControl
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class GetCNCRegKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for Key. It starts as Nothing, and because the property sets IsNullable, a
        ''' Nothing value is written as an element marked xsi:nil rather than left out.
        ''' </summary>
        Private keyField As String
        
        ''' <summary>
        ''' Backing field for SubKey, treated the same way as keyField when it is Nothing.
        ''' </summary>
        Private subKeyField As String
        
        ''' <summary>
        ''' Backing field for ValueLen. As an Integer it defaults to 0 and is always written, since
        ''' value-typed members here carry no IsNullable flag.
        ''' </summary>
        Private valueLenField As Integer
        
        ''' <summary>
        ''' Order 0 puts Key first. Once any serialized member carries an Order, XmlSerializer
        ''' requires all of them to, and it expects the elements back in that sequence when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads Key
                ' back sees the new value. The event fires on every set, even when the value is
                ' unchanged.
                Me.keyField = value
                Me.RaisePropertyChanged("Key")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property SubKey() As String
            Get
                Return Me.subKeyField
            End Get
            Set
                Me.subKeyField = value
                Me.RaisePropertyChanged("SubKey")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places ValueLen last. For Key "A", SubKey Nothing and ValueLen 16, the output
        ''' holds Key, then a nil SubKey element, then ValueLen 16.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ValueLen() As Integer
            Get
                Return Me.valueLenField
            End Get
            Set
                Me.valueLenField = value
                Me.RaisePropertyChanged("ValueLen")
            End Set
        End Property
        
        ''' <summary>
        ''' One event is shared by all three properties. Listeners tell the changes apart by
        ''' PropertyChangedEventArgs.PropertyName, which carries the string passed in each setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can announce their own changes. The name string is passed
        ''' through as given and is not checked against a real property, so a mistyped name reaches
        ''' listeners unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so with no listeners a set just
            ' stores the value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class GetCNCRegKeyR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for retval. A UShort holds 0 to 65535, and an XML value outside that range
        ''' makes deserialization fail rather than wrap.
        ''' </summary>
        Private retvalField As UShort
        
        Private valueLenField As Integer
        
        ''' <summary>
        ''' Backing field for Value. The array reference is stored as given, so later changes to the
        ''' caller's array show through this property without a new PropertyChanged.
        ''' </summary>
        Private valueField() As Byte
        
        ''' <summary>
        ''' ErrClass and ErrNum are UInteger, ranging from 0 to 4294967295, and both stay 0 until
        ''' set or deserialized.
        ''' </summary>
        Private errClassField As UInteger
        
        Private errNumField As UInteger
        
        ''' <summary>
        ''' The element name on the wire is the lowercase retval, since XmlElementAttribute gives no
        ''' ElementName and the property name is used as it stands.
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
        
        ''' <summary>
        ''' ValueLen comes before Value in this class, at Order 1 against 2, unlike GetCNCRegKey,
        ''' where it is the last member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ValueLen() As Integer
            Get
                Return Me.valueLenField
            End Get
            Set
                Me.valueLenField = value
                Me.RaisePropertyChanged("ValueLen")
            End Set
        End Property
        
        ''' <summary>
        ''' base64Binary makes XmlSerializer write the bytes as Base64 text, so the three bytes 0x01
        ''' 0x02 0x03 become "AQID". A Nothing array is written as a nil element, while an empty
        ''' array gives an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
        Public Property Value() As Byte()
            Get
                Return Me.valueField
            End Get
            Set
                ' The setters never compare the length of Value with ValueLen; each is stored
                ' exactly as assigned.
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 and 4 put ErrClass and ErrNum after the payload, the same trailing layout that
        ''' SetIpAddressR and GetProcInInputR use at their own Order positions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
        ''' Each class declares its own event, so subscribing to one instance hears only that
        ''' instance's setters.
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
    Partial Public Class SetIpAddress
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All six SetIpAddress fields are strings with no format check here. Any text, including
        ''' an empty string, is stored and serialized verbatim.
        ''' </summary>
        Private ipAddressField As String
        
        Private subNetMaskField As String
        
        Private defaultGatewayField As String
        
        Private dnsField As String
        
        Private winsField As String
        
        Private netField As String
        
        ''' <summary>
        ''' Orders 0 to 5 fix the sequence IpAddress, SubNetMask, DefaultGateway, Dns, Wins, Net.
        ''' Leaving one as Nothing still emits a nil element in its slot, so the elements after it
        ''' keep their positions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property IpAddress() As String
            Get
                Return Me.ipAddressField
            End Get
            Set
                Me.ipAddressField = value
                Me.RaisePropertyChanged("IpAddress")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property SubNetMask() As String
            Get
                Return Me.subNetMaskField
            End Get
            Set
                Me.subNetMaskField = value
                Me.RaisePropertyChanged("SubNetMask")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property DefaultGateway() As String
            Get
                Return Me.defaultGatewayField
            End Get
            Set
                Me.defaultGatewayField = value
                Me.RaisePropertyChanged("DefaultGateway")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Dns() As String
            Get
                Return Me.dnsField
            End Get
            Set
                Me.dnsField = value
                Me.RaisePropertyChanged("Dns")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property Wins() As String
            Get
                Return Me.winsField
            End Get
            Set
                Me.winsField = value
                Me.RaisePropertyChanged("Wins")
            End Set
        End Property
        
        ''' <summary>
        ''' Net is last at Order 5. A member added to this class needs its own Order value, or
        ''' XmlSerializer rejects the type when it builds a serializer for it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property Net() As String
            Get
                Return Me.netField
            End Get
            Set
                Me.netField = value
                Me.RaisePropertyChanged("Net")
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
    Partial Public Class SetIpAddressR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' SetIpAddressR holds only retval and the two error fields, with no payload between them.
        ''' </summary>
        Private retvalField As UShort
        
        Private errClassField As UInteger
        
        Private errNumField As UInteger
        
        ''' <summary>
        ''' retval is at Order 0 here, and ErrClass and ErrNum follow at 1 and 2.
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class GetProcInInput
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only field of GetProcInInput. It is a UShort defaulting to 0, so an unset Process is
        ''' serialized as 0, not omitted.
        ''' </summary>
        Private processField As UShort
        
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
    Partial Public Class GetProcInInputR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As UShort
        
        ''' <summary>
        ''' Backing field of type INPUTINFO, which is placed between retval and the error fields at
        ''' Order 1.
        ''' </summary>
        Private procInfoField As INPUTINFO
        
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
        Public Property ProcInfo() As INPUTINFO
            Get
                Return Me.procInfoField
            End Get
            Set
                Me.procInfoField = value
                Me.RaisePropertyChanged("ProcInfo")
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class SndProcInpData
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Process, keyPressed and numData are UShort values stored and serialized verbatim. The
        ''' lowercase property names appear on the wire exactly as spelled.
        ''' </summary>
        Private processField As UShort
        
        Private keyPressedField As UShort
        
        Private numDataField As UShort
        
        ''' <summary>
        ''' Backing field for arData. Like Value in GetCNCRegKeyR, it keeps the caller's array
        ''' reference.
        ''' </summary>
        Private arDataField() As Byte
        
        ''' <summary>
        ''' arSize and numData are stored independently of arData. No setter checks either one
        ''' against arData.Length, so with a 4-byte array they may hold any value from 0 to 65535.
        ''' </summary>
        Private arSizeField As UShort
        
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
        Public Property keyPressed() As UShort
            Get
                Return Me.keyPressedField
            End Get
            Set
                Me.keyPressedField = value
                Me.RaisePropertyChanged("keyPressed")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property numData() As UShort
            Get
                Return Me.numDataField
            End Get
            Set
                Me.numDataField = value
                Me.RaisePropertyChanged("numData")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 sends arData as Base64 text between numData and arSize, and a Nothing array
        ''' becomes a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=3)>  _
        Public Property arData() As Byte()
            Get
                Return Me.arDataField
            End Get
            Set
                Me.arDataField = value
                Me.RaisePropertyChanged("arData")
            End Set
        End Property
        
        ''' <summary>
        ''' arSize follows the array at Order 4, so a reader that takes elements in sequence meets
        ''' the bytes before this value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property arSize() As UShort
            Get
                Return Me.arSizeField
            End Get
            Set
                Me.arSizeField = value
                Me.RaisePropertyChanged("arSize")
            End Set
        End Property
        
        ''' <summary>
        ''' Each setter in this class raises this event once per assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Follows the same pattern as the other classes: Protected, with no name check, and doing
        ''' nothing when no handler is subscribed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
