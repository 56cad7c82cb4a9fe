Imports System
Imports System.Xml.Serialization

Namespace OpenControl
''' <summary>
''' Reply carrying a tool table record. It has the same four elements in the same order as
''' GetOffsetTabRecordIIR, and only RecordBuff's type differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class GetToolTabRecordIIR
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Order values 0 to 3 on the properties make XmlSerializer write the elements as retval,
    ''' RecordBuff, ErrClass, ErrNum, so reordering those values changes the XML layout of the
    ''' reply.
    ''' </summary>
    Private retvalField As UShort
    
    Private recordBuffField As TOOLTABLEII
    
    Private errClassField As UInteger
    
    ''' <summary>
    ''' ErrClass and ErrNum are unsigned 32-bit values; before a setter runs, or when the serializer
    ''' never assigns them, they keep the default 0.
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
            ' Every assignment raises the event, even when the new value equals the old one, so
            ' listeners may see repeated notifications.
            Me.RaisePropertyChanged("retval")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property RecordBuff() As TOOLTABLEII
        Get
            Return Me.recordBuffField
        End Get
        Set
            ' Only replacing the buffer raises RecordBuff. Edits made inside the buffer afterwards
            ' are not reported.
            Me.recordBuffField = value
            Me.RaisePropertyChanged("RecordBuff")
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
            ' The name passed must match the property name exactly, or listeners that filter by
            ' name will miss the change.
            Me.RaisePropertyChanged("ErrNum")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Being Protected, subclasses can also raise notifications through this helper.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' VB's RaiseEvent does nothing when no handler is attached, so setters work with no
        ' subscribers.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
