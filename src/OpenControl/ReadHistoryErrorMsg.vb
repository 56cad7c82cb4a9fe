' Defines XML-serializable message bodies in the urn:OPENcontrol namespace for reading history
' records. The request types carry a read mode and a record number, and one of them also carries a
' NoHistory value. The reply types, whose names end in R, carry a UShort return value, a typed
' record in Data, and an error class and number. XmlSerializer maps each public property to a
' child element, and the Order values fix the sequence of those elements in the XML. Every setter
' stores into a private backing field and then calls its own class's RaisePropertyChanged with the
' property name. The classes share no state, and each one keeps its own fields and its own event.
Option Strict On
Option Explicit On

Imports System

Namespace OpenControl
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class ReadHistoryEmergMsgR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' retvalField backs retval, the reply's status value; as a UShort it holds 0 to 65535 and
        ''' stays 0 when the element is absent from the XML. The class-level XmlType attribute puts
        ''' this type's elements in the urn:OPENcontrol namespace and marks the type as anonymous
        ''' rather than a named schema type.
        ''' </summary>
        Private retvalField As UShort
        
        ''' <summary>
        ''' dataField backs Data, the emergency record returned by the read; this class only stores
        ''' it and hands it back, with no checks on its content.
        ''' </summary>
        Private dataField As MSGEMERGENCY
        
        ''' <summary>
        ''' errClassField backs ErrClass, a UInteger written after Data; it stays 0 when the element
        ''' is absent.
        ''' </summary>
        Private errClassField As UInteger
        
        ''' <summary>
        ''' errNumField backs ErrNum, the last element of the reply; like ErrClass it is unsigned
        ''' and defaults to 0.
        ''' </summary>
        Private errNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set
                ' Storing the value before raising the event lets a handler that reads retval back
                ' see the new value rather than the old one.
                Me.retvalField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' so listeners can get repeated notifications. The string must match the property
                ' name exactly, or bound listeners will never see this property change.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Data() As MSGEMERGENCY
            Get
                Return Me.dataField
            End Get
            Set
                ' Order:=1 places Data after retval in the XML. Once any member uses Order,
                ' XmlSerializer requires an Order on every serialized member, so a new property
                ' needs its own distinct Order value too.
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set
                ' No ElementName is given on these XmlElement attributes, so the element name is
                ' the property name itself; renaming ErrClass would change the XML it reads and
                ' writes.
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' The event is declared in this class rather than inherited; VB keeps its subscribers in
        ''' the hidden PropertyChangedEvent field that RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can raise change notifications for members they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local first so the null test and the call use the same
            ' handler list; a handler removed on another thread between the two steps cannot make
            ' the call hit Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread in subscription order. An
                ' exception from one handler propagates out of the property setter after the field
                ' has already changed, and later handlers are skipped.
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
    Partial Public Class ReadHistoryErrorMsg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' readModeField backs ReadMode, a signed Integer; the class accepts any value and leaves
        ''' its meaning to whatever processes the request.
        ''' </summary>
        Private readModeField As Integer
        
        ''' <summary>
        ''' recNumField backs RecNum, an unsigned record number, so negative values cannot be held;
        ''' it defaults to 0.
        ''' </summary>
        Private recNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ReadMode() As Integer
            Get
                Return Me.readModeField
            End Get
            Set
                ' Order:=0 makes ReadMode the first child element, ahead of RecNum.
                Me.readModeField = value
                Me.RaisePropertyChanged("ReadMode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property RecNum() As UInteger
            Get
                Return Me.recNumField
            End Get
            Set
                Me.recNumField = value
                Me.RaisePropertyChanged("RecNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' This uses the same snapshot-then-invoke pattern as the reply above, but each class
            ' has its own event, so subscribing to a request gives no notice of changes on any
            ' reply object.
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
    Partial Public Class ReadHistoryErrorMsgR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has the same four-field reply layout as ReadHistoryEmergMsgR, and only the
        ''' payload type differs, so retval, ErrClass and ErrNum sit at Orders 0, 2 and 3 here as
        ''' well.
        ''' </summary>
        Private retvalField As UShort
        
        ''' <summary>
        ''' Here dataField holds an MSGERROR record instead of MSGEMERGENCY.
        ''' </summary>
        Private dataField As MSGERROR
        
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
        Public Property Data() As MSGERROR
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
    Partial Public Class ReadHistoryLogMsg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' noHistoryField backs NoHistory, an Integer written as the first element of the log
        ''' request, ahead of ReadMode and RecNum; among the request types here, only this one
        ''' carries it.
        ''' </summary>
        Private noHistoryField As Integer
        
        Private readModeField As Integer
        
        Private recNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NoHistory() As Integer
            Get
                Return Me.noHistoryField
            End Get
            Set
                ' Like every setter here, this one does no range check, so any Integer assigned is
                ' written to the XML exactly as given.
                Me.noHistoryField = value
                Me.RaisePropertyChanged("NoHistory")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ReadMode() As Integer
            Get
                Return Me.readModeField
            End Get
            Set
                ' ReadMode is at Order 1 here, not 0 as in ReadHistoryErrorMsg, because NoHistory
                ' takes 0; RecNum moves to 2 for the same reason.
                Me.readModeField = value
                Me.RaisePropertyChanged("ReadMode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property RecNum() As UInteger
            Get
                Return Me.recNumField
            End Get
            Set
                Me.recNumField = value
                Me.RaisePropertyChanged("RecNum")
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
    Partial Public Class ReadHistoryLogMsgR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As UShort
        
        ''' <summary>
        ''' dataField holds an MSGLOGS record, and the reply's other three fields keep the same
        ''' order and types as in the other reply classes.
        ''' </summary>
        Private dataField As MSGLOGS
        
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
        Public Property Data() As MSGLOGS
            Get
                Return Me.dataField
            End Get
            Set
                ' Assigning a new Data object raises PropertyChanged for Data only; changes made
                ' inside the held object are not reported through this class's event.
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
    Partial Public Class ReadHistoryAnomalyMsg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This request has the same two-field shape as ReadHistoryErrorMsg, ReadMode then RecNum,
        ''' and both values are 0 until set.
        ''' </summary>
        Private readModeField As Integer
        
        Private recNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ReadMode() As Integer
            Get
                Return Me.readModeField
            End Get
            Set
                Me.readModeField = value
                Me.RaisePropertyChanged("ReadMode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property RecNum() As UInteger
            Get
                Return Me.recNumField
            End Get
            Set
                Me.recNumField = value
                Me.RaisePropertyChanged("RecNum")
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
    Partial Public Class ReadHistoryAnomalyMsgR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' retvalField for the anomaly reply is a UShort at Order 0, the same as in the other
        ''' replies.
        ''' </summary>
        Private retvalField As UShort
        
        ''' <summary>
        ''' dataField carries the MSGANOMALY record returned by the anomaly read.
        ''' </summary>
        Private dataField As MSGANOMALY
        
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
        Public Property Data() As MSGANOMALY
            Get
                Return Me.dataField
            End Get
            Set
                ' When XmlSerializer reads a reply, this setter runs on a freshly built object, so
                ' PropertyChanged has no subscribers yet and the raise below does nothing.
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                ' ErrNum is stored independently of retval and ErrClass; no member of this class
                ' links their values, so each one must be read on its own.
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each reply class repeats this same helper, so any change to how notifications are
            ' raised has to be made in every class in this file.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
