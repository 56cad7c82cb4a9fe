' Holds two XML-serializable message bodies in the urn:OPENcontrol namespace. One carries a
' Process number and a Request byte; the other carries a retval, a MarkerInfo value and a pair of
' error codes. Each property keeps its value in a private backing field, and every setter stores
' the value and then calls RaisePropertyChanged with the property's name. XmlSerializer writes and
' reads the properties in their Order sequence and assigns through the same setters when reading,
' so the events fire then too.
Option Strict Off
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
    Public Class GetMarkerInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A UInt16, so only 0 to 65535 fits; XML text outside that range makes deserialization
        ''' fail rather than wrap.
        ''' </summary>
        Private processField As System.UInt16
        
        ''' <summary>
        ''' A single byte from 0 to 255, written in XML as a decimal number rather than as base64.
        ''' </summary>
        Private requestField As System.Byte
        
        ''' <summary>
        ''' Order 0 puts Process first. Once any member uses Order, XmlSerializer expects it on all
        ''' serialized members, so a new property needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Process() As System.UInt16
            Get
                Return Me.processField
            End Get
            Set
                Me.processField = value
                ' Raised after the store and with no comparison, so assigning the same value again
                ' still notifies listeners; the string must match the property name exactly for
                ' bindings to react.
                Me.RaisePropertyChanged("Process")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Request() As System.Byte
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
                Me.RaisePropertyChanged("Request")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the event's hidden backing field, PropertyChangedEvent, into a local first, so
        ''' the Nothing test and the call use the same delegate even if a handler is removed in
        ''' between; with no subscribers nothing happens.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class GetMarkerInfoR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As System.UInt16
        
        Private markerInfoField As MARKERINFO
        
        Private errClassField As System.UInt32
        
        Private errNumField As System.UInt32
        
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
        ''' Declared without IsNullable, so if MarkerInfo is Nothing the element is left out of the
        ''' XML rather than written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property MarkerInfo() As MARKERINFO
            Get
                Return Me.markerInfoField
            End Get
            Set
                Me.markerInfoField = value
                Me.RaisePropertyChanged("MarkerInfo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ErrClass() As System.UInt32
            Get
                Return Me.errClassField
            End Get
            Set
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ErrNum() As System.UInt32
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
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
