' Defines XML-serializable message bodies in the "urn:OPENcontrol" namespace: four carry inputs (a
' ChannelID, plus a variable descriptor or a VariableID), and four carry a retval with ErrClass
' and ErrNum (one also adds a VariableID). Each class stores its values in private backing fields,
' and each property setter stores the value and then raises PropertyChanged with the property's
' own name. XmlElementAttribute Order values fix the sequence in which the serializer writes each
' class's elements. No class shares state with another, and there is no required order of calls
' beyond assigning properties before serializing.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace OpenControl
	
	'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class MonCloseChannel
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for ChannelID. It stays 0 until assigned, and because it is a value type with
    ''' no Specified companion, the serializer always writes it, so an unset channel goes out as 0.
    ''' </summary>
    Private channelIDField As UInteger
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ChannelID() As UInteger
        Get
            Return Me.channelIDField
        End Get
        Set
            Me.channelIDField = value
            ' The event fires on every assignment, even when the new value equals the old one. The
            ' string must match the property name exactly, or listeners that bind by name will
            ' miss the change.
            Me.RaisePropertyChanged("ChannelID")
        End Set
    End Property
    
    ''' <summary>
    ''' Raising this event with no subscribers does nothing, so the setters need no null check
    ''' before calling RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously on the setter's thread after the field is already stored. An
        ' exception thrown by a handler reaches the caller of the setter, but the new value stays
        ' in place.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class MonCloseChannelR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' UShort limits retval to 0 through 65535. On deserialization, text outside that range or not
    ''' numeric makes the serializer throw rather than truncate.
    ''' </summary>
    Private retvalField As UShort
    
    ''' <summary>
    ''' Backing field for ErrClass. Its UInteger range is 0 through 4294967295, and it defaults to 0
    ''' until set or read from XML.
    ''' </summary>
    Private errClassField As UInteger
    
    ''' <summary>
    ''' Backing field for ErrNum, which is serialized after ErrClass because its Order is 2.
    ''' </summary>
    Private errNumField As UInteger
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval() As UShort
        Get
            Return Me.retvalField
        End Get
        Set
            Me.retvalField = value
            ' The retval name is lower-case here and in the event string alike; both must change
            ' together if the property is ever renamed.
            Me.RaisePropertyChanged("retval")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    ''' <summary>
    ''' Each class declares its own event and raiser, so subscribing to one message instance never
    ''' observes changes on another.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Called only from this class's setters, and also reachable by subclasses because it is
        ' Protected.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class MonAddVariable
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for ChannelID. It is written first (Order 0), ahead of the variable
    ''' descriptor.
    ''' </summary>
    Private channelIDField As UInteger
    
    ''' <summary>
    ''' Holds the MONVARDESCR assigned through VarDescr exactly as given; no validation or null
    ''' check is made here.
    ''' </summary>
    Private varDescrField As MONVARDESCR
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ChannelID() As UInteger
        Get
            Return Me.channelIDField
        End Get
        Set
            Me.channelIDField = value
            Me.RaisePropertyChanged("ChannelID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property VarDescr() As MONVARDESCR
        Get
            ' Returns the stored descriptor without any copy made by this class.
            Return Me.varDescrField
        End Get
        Set
            Me.varDescrField = value
            ' The event fires only when VarDescr itself is assigned, not for changes made later
            ' inside the object it holds.
            Me.RaisePropertyChanged("VarDescr")
        End Set
    End Property
    
    ''' <summary>
    ''' Same event pattern as the other classes; listeners must subscribe per instance.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class MonAddVariableR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private retvalField As UShort
    
    ''' <summary>
    ''' VariableID is UShort, the same width as MonDeleteVariable.VariableID, so a value read from
    ''' this class, such as 65535, can be assigned there without conversion or overflow.
    ''' </summary>
    Private variableIDField As UShort
    
    Private errClassField As UInteger
    
    Private errNumField As UInteger
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval() As UShort
        Get
            ' retval takes Order 0 here, so it is the first element written for this class.
            Return Me.retvalField
        End Get
        Set
            Me.retvalField = value
            Me.RaisePropertyChanged("retval")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property VariableID() As UShort
        Get
            ' Returns the stored VariableID, which is 0 until assigned or deserialized.
            Return Me.variableIDField
        End Get
        Set
            Me.variableIDField = value
            ' Raised after the store, so handlers that read VariableID see the new value.
            Me.RaisePropertyChanged("VariableID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrClass() As UInteger
        Get
            ' ErrClass is Order 2 here but Order 1 in the classes without VariableID, because
            ' VariableID takes position 1. Once one member carries an Order, the serializer
            ' requires every serialized member to carry one, so a new property needs its own
            ' distinct number.
            Return Me.errClassField
        End Get
        Set
            Me.errClassField = value
            Me.RaisePropertyChanged("ErrClass")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ErrNum() As UInteger
        Get
            ' ErrNum is last (Order 3) in this class's element sequence.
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class MonDeleteVariable
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' ChannelID stays UInteger while VariableID is UShort, so channel values above 65535 are
    ''' representable but variable values are not.
    ''' </summary>
    Private channelIDField As UInteger
    
    ''' <summary>
    ''' Backing field for VariableID, defaulting to 0, which is serialized like any other value
    ''' because there is no Specified flag.
    ''' </summary>
    Private variableIDField As UShort
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ChannelID() As UInteger
        Get
            Return Me.channelIDField
        End Get
        Set
            Me.channelIDField = value
            ' Assigning ChannelID raises the event even when the same channel is set again.
            Me.RaisePropertyChanged("ChannelID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property VariableID() As UShort
        Get
            Return Me.variableIDField
        End Get
        Set
            Me.variableIDField = value
            ' Listeners keyed on "VariableID" receive this notification; the string matches the
            ' one used by the VariableID property of MonAddVariableR.
            Me.RaisePropertyChanged("VariableID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class MonDeleteVariableR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for retval, written first at Order 0.
    ''' </summary>
    Private retvalField As UShort
    
    Private errClassField As UInteger
    
    Private errNumField As UInteger
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ErrClass() As UInteger
        Get
            Return Me.errClassField
        End Get
        Set
            Me.errClassField = value
            ' The notification string is "ErrClass", matching the property, not the backing field
            ' name.
            Me.RaisePropertyChanged("ErrClass")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrNum() As UInteger
        Get
            Return Me.errNumField
        End Get
        Set
            Me.errNumField = value
            ' ErrNum is raised last only in the sense of its own setter; each setter notifies
            ' independently.
            Me.RaisePropertyChanged("ErrNum")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class MonStartSampling
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for ChannelID, the only element this class serializes.
    ''' </summary>
    Private channelIDField As UInteger
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ChannelID() As UInteger
        Get
            Return Me.channelIDField
        End Get
        Set
            Me.channelIDField = value
            ' As in the other ChannelID setters, notification follows the store unconditionally.
            Me.RaisePropertyChanged("ChannelID")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class MonStartSamplingR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same three-field layout as MonCloseChannelR and MonDeleteVariableR, with identical Order
    ''' numbers 0, 1 and 2.
    ''' </summary>
    Private retvalField As UShort
    
    Private errClassField As UInteger
    
    Private errNumField As UInteger
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval() As UShort
        Get
            Return Me.retvalField
        End Get
        Set
            ' Raises "retval" after storing, so a handler reading the property sees the assigned
            ' value.
            Me.retvalField = value
            Me.RaisePropertyChanged("retval")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrNum() As UInteger
        Get
            Return Me.errNumField
        End Get
        Set
            ' ErrNum range is 0 through 4294967295; values outside it cannot be stored in this
            ' field.
            Me.errNumField = value
            Me.RaisePropertyChanged("ErrNum")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same synchronous raise as the other classes; a throwing handler surfaces in the setter's
        ' caller.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
