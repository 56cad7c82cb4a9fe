' Carries four values that XmlSerializer writes in a fixed element order under urn:OPENcontrol: a
' 16-bit retval, a RecordBuff of type OFFSETTABLEII, then ErrClass and ErrNum. Each setter writes
' its backing field and then raises PropertyChanged with its own property name. Subscribers are
' told of every assignment, even when the new value equals the old one.
Imports System
Imports System.Xml.Serialization

Namespace OpenControl
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class GetOffsetTabRecordIIR
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private retvalField As UShort
    
    ''' <summary>
    ''' Only the RecordBuff setter replaces this value, and it does so as a whole. Changes made
    ''' inside the held OFFSETTABLEII do not pass through that setter, so this class raises no event
    ''' for them.
    ''' </summary>
    Private recordBuffField As OFFSETTABLEII
    
    ''' <summary>
    ''' When the document has no ErrClass or ErrNum element, XmlSerializer leaves these fields at 0,
    ''' so a 0 cannot tell an absent element from an explicit zero.
    ''' </summary>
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
    Public Property RecordBuff() As OFFSETTABLEII
        Get
            Return Me.recordBuffField
        End Get
        Set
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
            Me.RaisePropertyChanged("ErrNum")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
