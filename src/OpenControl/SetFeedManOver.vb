' Holds data classes that XmlSerializer maps to and from elements in the urn:OPENcontrol
' namespace. They come in pairs: a class with ProcNum and one or two more UShort values, followed
' by a class of the same name ending in R that carries retval, ErrClass and ErrNum. Every class
' keeps its state in private fields and exposes it only through public properties, which are what
' XmlSerializer reads and writes. Each setter stores the value and then raises PropertyChanged
' with the property's own name, so listeners see every assignment, including those made during
' deserialization. No class refers to another, so pairing a class with its R counterpart is left
' to the calling code.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class SetFeedManOver
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' XmlSerializer skips private fields, so this value reaches XML only through the ProcNum
        ''' property.
        ''' </summary>
        Private procNumField As UShort

        ''' <summary>
        ''' UShort limits the value to 0 through 65535; an XML value outside that range, or one that
        ''' is not an integer, makes deserialization throw rather than wrap.
        ''' </summary>
        Private feedManOverField As UShort

        ''' <summary>
        ''' Starts at 0 and stays 0 after deserialization when the Direction element is absent,
        ''' because the setter is then never called.
        ''' </summary>
        Private directionField As UShort

        ''' <summary>
        ''' Order 0 makes ProcNum the first child element. Once any member carries an Order,
        ''' XmlSerializer requires every serialized member of the class to have one, so a new
        ''' property added here needs an Order as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ProcNum() As UShort
            Get
                Return Me.procNumField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads ProcNum
                ' back gets the new value.
                Me.procNumField = value
                ' Raised on every assignment, even when the new value equals the old one, since
                ' nothing compares them first.
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places this element after ProcNum. For example, ProcNum 1, FeedManOver 120 and
        ''' Direction 0 are written as ProcNum, FeedManOver and Direction child elements, in that
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FeedManOver() As UShort
            Get
                Return Me.feedManOverField
            End Get
            Set
                Me.feedManOverField = value
                ' The string must match the property name exactly, because data binding looks the
                ' property up by this name; renaming the property without changing this literal
                ' silently stops updates.
                Me.RaisePropertyChanged("FeedManOver")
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

        ''' <summary>
        ''' As a VB event it gets compiler-supplied add and remove accessors, and RaiseEvent does
        ''' nothing when there are no subscribers. The object holds references to its handlers,
        ''' which keeps their owners reachable until they unsubscribe.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own properties. Handlers
        ''' run synchronously on the thread that called the setter, before the setter returns.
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
    Partial Public Class SetFeedManOverR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' retval uses the UShort range 0 to 65535, while ErrClass and ErrNum below are UInteger, 0
        ''' to 4294967295; changing a type changes which XML values deserialize.
        ''' </summary>
        Private retvalField As UShort

        Private errClassField As UInteger

        Private errNumField As UInteger

        ''' <summary>
        ''' No ElementName is given, so the element name comes from the property and is lowercase
        ''' retval; incoming XML must use that exact spelling.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                ' The notification name is lowercase to match the property; a handler comparing
                ' against another casing would never match.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <summary>
        ''' ErrClass and ErrNum follow retval at Order 1 and 2. Nothing in this class relates their
        ''' values to retval, so any meaning of a nonzero pair is decided by the code that reads the
        ''' object.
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
    Partial Public Class SetFeedRateOver
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Unlike SetFeedManOver, this class has no Direction, so it serializes to just two child
        ''' elements: ProcNum at Order 0 and FeedRateOver at Order 1.
        ''' </summary>
        Private procNumField As UShort

        Private feedRateOverField As UShort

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
        ''' Setting FeedRateOver to 100 stores 100 and raises PropertyChanged named FeedRateOver;
        ''' setting 100 again raises the event a second time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FeedRateOver() As UShort
            Get
                Return Me.feedRateOverField
            End Get
            Set
                Me.feedRateOverField = value
                Me.RaisePropertyChanged("FeedRateOver")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each of the eight classes inherits Object directly and declares its own event and
        ''' RaisePropertyChanged, so a change to the notification pattern must be repeated in all
        ''' eight.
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
    Partial Public Class SetFeedRateOverR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The three fields and their Order values match SetFeedManOverR, so a body shaped for one
        ''' has the same child elements as the other.
        ''' </summary>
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
                ' Like every setter here, this one accepts any UInteger without validation; range
                ' checks, if any, happen only in XmlSerializer's type conversion.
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
    Partial Public Class SetFeedRapidOver
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private procNumField As UShort

        ''' <summary>
        ''' Starts at 0 and stays 0 if the FeedRapidOver element is missing from the XML being read.
        ''' </summary>
        Private feedRapidOverField As UShort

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
        ''' Order 1 places this element after ProcNum. A value out of range for UShort, such as
        ''' 70000, fails deserialization of the whole object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FeedRapidOver() As UShort
            Get
                Return Me.feedRapidOverField
            End Get
            Set
                Me.feedRapidOverField = value
                Me.RaisePropertyChanged("FeedRapidOver")
            End Set
        End Property

        ''' <summary>
        ''' Copying or serializing an instance with BinaryFormatter-style field serialization also
        ''' reaches this event's backing delegate, because the class is marked Serializable and the
        ''' delegate is a field.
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
    Partial Public Class SetFeedRapidOverR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As UShort

        Private errClassField As UInteger

        Private errNumField As UInteger

        ''' <summary>
        ''' Deserializing an element retval of 5 calls this setter once, storing 5 and raising one
        ''' PropertyChanged named retval.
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
    Partial Public Class SetSpeedRateOver
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Two fields only, like SetFeedRateOver: ProcNum and SpeedRateOver, written in that order.
        ''' </summary>
        Private procNumField As UShort

        Private speedRateOverField As UShort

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
        ''' Setting SpeedRateOver to 80 and then to 90 raises two PropertyChanged events, both named
        ''' SpeedRateOver, and leaves 90 stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property SpeedRateOver() As UShort
            Get
                Return Me.speedRateOverField
            End Get
            Set
                Me.speedRateOverField = value
                Me.RaisePropertyChanged("SpeedRateOver")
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
    Partial Public Class SetSpeedRateOverR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As UShort

        Private errClassField As UInteger

        Private errNumField As UInteger

        ''' <summary>
        ''' Same element name, type and Order as retval in the other R classes, so code that handles
        ''' any of them can read this one the same way.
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

        ''' <summary>
        ''' ErrNum is the last element at Order 2; XML with an ErrNum value larger than 4294967295
        ''' fails to deserialize.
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

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as sender, so a handler shared across several of these classes can tell
            ' which instance changed. PropertyName alone does not identify the class, since
            ' ProcNum, retval, ErrClass and ErrNum recur across classes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
