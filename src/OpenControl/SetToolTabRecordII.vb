' Combines an unsigned RecordNum with a TOOLTABLEII RecordBuff so that XmlSerializer writes them
' in that order as elements of urn:OPENcontrol. Each setter assigns its backing field and then
' raises PropertyChanged, so listeners learn of every assignment after the stored value is already
' in place.
Imports System
Imports System.Xml.Serialization

Namespace OpenControl
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class SetToolTabRecordII
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field defaults to 0 when the RecordNum element is absent from the input, and it cannot
    ''' hold a value below 0 or above 4294967295.
    ''' </summary>
    Private recordNumField As UInteger
    
    Private recordBuffField As TOOLTABLEII
    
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
    Public Property RecordBuff() As TOOLTABLEII
        Get
            Return Me.recordBuffField
        End Get
        Set
            ' The setter replaces the whole TOOLTABLEII. Changes inside the held value do not
            ' reach this setter and raise no event here.
            Me.recordBuffField = value
            Me.RaisePropertyChanged("RecordBuff")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
