' Pairs an unsigned RecordNum with an ORIGINTABLEII RecordBuff for XmlSerializer, which writes
' RecordNum first and RecordBuff second because of the Order settings. Both setters store the
' value and then raise PropertyChanged naming the property, so listeners are notified after each
' assignment.
Imports System
Imports System.Xml.Serialization

Namespace OpenControl
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class SetOriginTabRecordII
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private recordNumField As UInteger
    
    ''' <summary>
    ''' Assigning RecordBuff swaps out the whole ORIGINTABLEII held here. Edits to its contents
    ''' bypass the setter and raise no event from this class.
    ''' </summary>
    Private recordBuffField As ORIGINTABLEII
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property RecordNum() As UInteger
        Get
            Return Me.recordNumField
        End Get
        Set
            Me.recordNumField = value
            Me.RaisePropertyChanged("RecordNum")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property RecordBuff() As ORIGINTABLEII
        Get
            Return Me.recordBuffField
        End Get
        Set
            Me.recordBuffField = value
            Me.RaisePropertyChanged("RecordBuff")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Both setters call this method. When no handlers are attached, the RaiseEvent is a no-op.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
