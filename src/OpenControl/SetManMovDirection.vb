' Defines eight XML-serializable data classes in the urn:OPENcontrol namespace. Four carry a
' ProcNum plus at most one further setting (Direction, Value or Mode). The four whose names end in
' R carry retval, ErrClass and ErrNum, and GetVarJOGR adds a Double Value. XmlSerializer reads and
' writes each class through its public properties, emitting child elements in the sequence given
' by each Order argument. Every setter stores into its private field and then calls that class's
' own RaisePropertyChanged, so listeners hear of every assignment, including those made while
' deserializing, and no class shares state with another.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace OpenControl
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class SetManMovDirection
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for ProcNum. As a UShort it spans 0 to 65535 and holds 0 on a new instance
        ''' until something assigns it.
        ''' </summary>
        Private procNumField As UShort
        
        ''' <summary>
        ''' Backing field for Direction, also a UShort. A text value outside 0 to 65535 in incoming
        ''' XML cannot be read into it.
        ''' </summary>
        Private directionField As UShort
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property ProcNum() As UShort
            Get
                ' Reading never raises PropertyChanged; only the setter does.
                Return Me.procNumField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads ProcNum
                ' back sees the new value.
                Me.procNumField = value
                ' The literal must match the property name exactly; renaming ProcNum without
                ' changing this string leaves listeners reacting to a name that no longer exists.
                ' The event fires on every set, even when the value is unchanged.
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Direction() As UShort
            Get
                Return Me.directionField
            End Get
            Set
                ' Inside a setter, value is the incoming argument; because VB ignores case, it is
                ' the same identifier whether written value or Value.
                Me.directionField = value
                ' Sends the name Direction, so a listener filtering on "Direction" reacts to this
                ' setter and to no other property of the class.
                Me.RaisePropertyChanged("Direction")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring this event makes VB create the hidden PropertyChangedEvent field that
        ''' RaisePropertyChanged reads; that field stays Nothing until a handler is attached with
        ''' AddHandler.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class or a derived class can raise the event; each class below
        ''' carries its own copy because the event belongs to the instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local before the test means a handler removed on another
            ' thread between the test and the call cannot turn the call into a null dereference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the property assignment finishes
            ' without notifying anyone.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread. An exception from a handler
                ' leaves the setter after the field has already been updated.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class SetManMovDirectionR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for retval. The property and its XML element are both spelled in
        ''' lowercase, and renaming the property renames the element.
        ''' </summary>
        Private retvalField As UShort
        
        ''' <summary>
        ''' ErrClass is a UInteger, so it ranges over 0 to 4294967295 and cannot hold a negative
        ''' code.
        ''' </summary>
        Private errClassField As UInteger
        
        ''' <summary>
        ''' With Order 0, 1 and 2 on retval, ErrClass and ErrNum, XmlSerializer writes and expects
        ''' the elements in that sequence. Once any member uses Order, every serialized member must,
        ''' so a new property here needs its own Order such as 3.
        ''' </summary>
        Private errNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                ' Returns 0 on an instance nobody has assigned, which a reader cannot tell apart
                ' from an explicit 0.
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                ' The notification name is the lowercase "retval", matching the property, so
                ' listeners must compare against that exact spelling.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set
                Me.errClassField = value
                ' Each setter passes its own name; copying a property block without editing this
                ' literal would report the wrong property.
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                ' Raised after errNumField changes. A listener watching both codes sees ErrClass
                ' first only when the setters run in that order, as XmlSerializer does when it
                ' reads them in element order.
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the first class: VB backs this event with a hidden PropertyChangedEvent
        ''' field private to this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender passed is Me, so one handler attached to several instances can tell
                ' which object changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class GetVarJOG
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only member of GetVarJOG, so its XML holds a single ProcNum child element.
        ''' </summary>
        Private procNumField As UShort
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property ProcNum() As UShort
            Get
                Return Me.procNumField
            End Get
            Set
                Me.procNumField = value
                ' Fires even while XmlSerializer fills a fresh instance, but nobody can be
                ' subscribed to an object the serializer has only just created.
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class GetVarJOGR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As UShort
        
        ''' <summary>
        ''' XmlSerializer writes a Double through XmlConvert in invariant culture, so 12.5 is
        ''' written as 12.5 whatever the machine locale, and NaN and the infinities appear as NaN,
        ''' INF and -INF.
        ''' </summary>
        Private valueField As Double
        
        Private errClassField As UInteger
        
        ''' <summary>
        ''' Because Value takes Order 1 here, ErrClass and ErrNum sit at Order 2 and 3, one place
        ''' later than in the other R classes.
        ''' </summary>
        Private errNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Value() As Double
            Get
                Return Me.valueField
            End Get
            Set
                ' Me.valueField = value stores the setter argument; value here is the parameter,
                ' not the Value property.
                Me.valueField = value
                ' Sends "Value", which matches the property name, not the name of the setter
                ' parameter.
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                ' ErrNum is the last ordered element, so in this class it follows retval, Value
                ' and ErrClass.
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Uses PropertyChangedEventArgs rather than a subclass, so handlers receive
                ' nothing but the property name.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class SetVarJOG
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ProcNum again takes Order 0, ahead of the Double Value.
        ''' </summary>
        Private procNumField As UShort
        
        ''' <summary>
        ''' A Double set here is written with invariant formatting; 0.1 round-trips through XML as
        ''' 0.1, not as a locale-specific 0,1.
        ''' </summary>
        Private valueField As Double
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property ProcNum() As UShort
            Get
                Return Me.procNumField
            End Get
            Set
                Me.procNumField = value
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Value() As Double
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                ' Raised after the Double is stored. A NaN assigned here still raises the event
                ' once, as any other value does.
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        ''' <summary>
        ''' An independent event: handlers attached to a GetVarJOGR instance never hear changes made
        ''' to a SetVarJOG.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Raises the event on the caller's thread, so a UI handler must marshal to its own
                ' thread if the setter runs elsewhere.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class SetVarJOGR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' retval, ErrClass and ErrNum repeat the same three fields, types and order as
        ''' SetManMovDirectionR.
        ''' </summary>
        Private retvalField As UShort
        
        Private errClassField As UInteger
        
        ''' <summary>
        ''' ErrNum is a UInteger like ErrClass, so both codes share the 0 to 4294967295 range.
        ''' </summary>
        Private errNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                ' The lowercase literal has to stay in step with the lowercase property name.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                ' Notification follows the store, as in every setter in this file.
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers that throw stop the remaining handlers in the invocation list from
                ' running.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class SetVarUAS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ProcNum sits first at Order 0 in SetVarUAS, as in every class here that has it.
        ''' </summary>
        Private procNumField As UShort
        
        ''' <summary>
        ''' Mode is a UShort covering 0 to 65535. The class itself accepts any number in that range
        ''' without checking it.
        ''' </summary>
        Private modeField As UShort
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property ProcNum() As UShort
            Get
                Return Me.procNumField
            End Get
            Set
                Me.procNumField = value
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Mode() As UShort
            Get
                Return Me.modeField
            End Get
            Set
                Me.modeField = value
                ' Only "Mode" and "ProcNum" are ever raised by this class.
                Me.RaisePropertyChanged("Mode")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' A test against Nothing, not against a count of handlers, so one subscriber is enough
            ' to raise.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class SetVarUASR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' retval at Order 0, then ErrClass and ErrNum at 1 and 2, so XmlSerializer reads them in
        ''' that sequence.
        ''' </summary>
        Private retvalField As UShort
        
        Private errClassField As UInteger
        
        ''' <summary>
        ''' Holds 0 until assigned, whether by code or by deserialization.
        ''' </summary>
        Private errNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                ' Setting retval leaves ErrClass and ErrNum unchanged; each property is updated
                ' and announced on its own.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                ' Last setter in the file. Like every other one, it stores first and then
                ' notifies.
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes a new PropertyChangedEventArgs on each call, so handlers cannot rely on
                ' receiving the same args object twice.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
